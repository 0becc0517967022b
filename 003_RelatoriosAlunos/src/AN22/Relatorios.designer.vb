Namespace Relatorios.Alunos.AN22
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.txtNomeMae = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeMae = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadeMae = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.txtContatoMae = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaMae = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.txtProfissaoMae = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.txtSituacaoEmpregoMae = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtEntidadeEpregadoraMae = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.txtParentescoEENomeEE = New Telerik.Reporting.TextBox()
        Me.txtNomeEE = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadeEE = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadeEE = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txtContatoEE = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaEE = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.txtProfissaoEE = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.txtSituacaoEmpregoEE = New Telerik.Reporting.TextBox()
        Me.txtEmailEE = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEE = New Telerik.Reporting.TextBox()
        Me.txtProvinciaMoradaEE = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtNumBI = New Telerik.Reporting.TextBox()
        Me.txtValidadeBI = New Telerik.Reporting.TextBox()
        Me.txtCedula = New Telerik.Reporting.TextBox()
        Me.txtPassaporte = New Telerik.Reporting.TextBox()
        Me.txtNacionalidade = New Telerik.Reporting.TextBox()
        Me.txtNaturalidade = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtNFiscal = New Telerik.Reporting.TextBox()
        Me.txtNBeneficiario = New Telerik.Reporting.TextBox()
        Me.txtSSaude = New Telerik.Reporting.TextBox()
        Me.txtVacina = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.txtProvinciaMorada = New Telerik.Reporting.TextBox()
        Me.txtMoradaAluno = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.txtEmailAluno = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtTelmAluno = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.txtTelfAluno = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.txtNumElementosAgregFamiliar = New Telerik.Reporting.TextBox()
        Me.txtNecessidadesEspeciais = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNumProcesso = New Telerik.Reporting.TextBox()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtSexo = New Telerik.Reporting.TextBox()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.txtDataNascimento = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtAnoTurma = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.txtNaturalidadePai = New Telerik.Reporting.TextBox()
        Me.txtNomePai = New Telerik.Reporting.TextBox()
        Me.txtNacionalidadePai = New Telerik.Reporting.TextBox()
        Me.txtContactoPai = New Telerik.Reporting.TextBox()
        Me.txtFormacaoAcademicaPai = New Telerik.Reporting.TextBox()
        Me.txtEmpregoPai = New Telerik.Reporting.TextBox()
        Me.txtProfissaoPai = New Telerik.Reporting.TextBox()
        Me.txtEntidadeEpregadoraPai = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.572500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9875001907348633R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208387374878R))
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
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.62250018119812R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.948957443237305R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(23.69999885559082R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3, Me.Panel2, Me.Panel1, Me.txtAnoLetivo, Me.TextBox7, Me.TextBox6, Me.txtNomeAluno, Me.txtEscola, Me.TextBox3, Me.Panel4, Me.PictureBox1})
        Me.detail.Name = "detail"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox70, Me.TextBox101, Me.txtNomeMae, Me.txtNaturalidadeMae, Me.TextBox102, Me.TextBox100, Me.txtNacionalidadeMae, Me.TextBox103, Me.txtContatoMae, Me.TextBox104, Me.txtFormacaoAcademicaMae, Me.TextBox106, Me.txtProfissaoMae, Me.TextBox105, Me.txtSituacaoEmpregoMae, Me.TextBox15, Me.txtEntidadeEpregadoraMae})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(13.30000114440918R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R))
        Me.Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox70
        '
        Me.TextBox70.Angle = 270.0R
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8643694519996643R), Telerik.Reporting.Drawing.Unit.Cm(4.299900531768799R))
        Me.TextBox70.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Bold = True
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "MÃE"
        '
        'TextBox101
        '
        Me.TextBox101.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0639678239822388R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Bold = False
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "Nome:"
        '
        'txtNomeMae
        '
        Me.txtNomeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.064368724822998R), Telerik.Reporting.Drawing.Unit.Cm(0.1999005824327469R))
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.80678939819336R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNomeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMae.Style.Font.Bold = False
        Me.txtNomeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMae.Value = ""
        '
        'txtNaturalidadeMae
        '
        Me.txtNaturalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.926563024520874R), Telerik.Reporting.Drawing.Unit.Cm(0.7000008821487427R))
        Me.txtNaturalidadeMae.Name = "txtNaturalidadeMae"
        Me.txtNaturalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.944594383239746R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNaturalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadeMae.Style.Font.Bold = False
        Me.txtNaturalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidadeMae.Value = ""
        '
        'TextBox102
        '
        Me.TextBox102.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931464672088623R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox102.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.Style.Font.Bold = False
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "Naturalidade:"
        '
        'TextBox100
        '
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0639684200286865R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Bold = False
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "Nacionalidade:"
        '
        'txtNacionalidadeMae
        '
        Me.txtNacionalidadeMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0541679859161377R), Telerik.Reporting.Drawing.Unit.Cm(1.2000010013580322R))
        Me.txtNacionalidadeMae.Name = "txtNacionalidadeMae"
        Me.txtNacionalidadeMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.816990852355957R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNacionalidadeMae.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadeMae.Style.Font.Bold = False
        Me.txtNacionalidadeMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadeMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadeMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidadeMae.Value = ""
        '
        'TextBox103
        '
        Me.TextBox103.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Bold = False
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "Contacto:"
        '
        'txtContatoMae
        '
        Me.txtContatoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3950998783111572R), Telerik.Reporting.Drawing.Unit.Cm(1.7000011205673218R))
        Me.txtContatoMae.Name = "txtContatoMae"
        Me.txtContatoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.476057052612305R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtContatoMae.Style.Color = System.Drawing.Color.Black
        Me.txtContatoMae.Style.Font.Bold = False
        Me.txtContatoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContatoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContatoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContatoMae.Value = ""
        '
        'TextBox104
        '
        Me.TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2.180000066757202R))
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9860498905181885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox104.Style.Color = System.Drawing.Color.Navy
        Me.TextBox104.Style.Font.Bold = False
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "Formação académica:"
        '
        'txtFormacaoAcademicaMae
        '
        Me.txtFormacaoAcademicaMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.984281063079834R), Telerik.Reporting.Drawing.Unit.Cm(2.1762349605560303R))
        Me.txtFormacaoAcademicaMae.Name = "txtFormacaoAcademicaMae"
        Me.txtFormacaoAcademicaMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.886874198913574R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFormacaoAcademicaMae.Style.Color = System.Drawing.Color.Black
        Me.txtFormacaoAcademicaMae.Style.Font.Bold = False
        Me.txtFormacaoAcademicaMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormacaoAcademicaMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormacaoAcademicaMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormacaoAcademicaMae.Value = ""
        '
        'TextBox106
        '
        Me.TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R))
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Bold = False
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "Profissão:"
        '
        'txtProfissaoMae
        '
        Me.txtProfissaoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.39520001411438R), Telerik.Reporting.Drawing.Unit.Cm(2.7000010013580322R))
        Me.txtProfissaoMae.Name = "txtProfissaoMae"
        Me.txtProfissaoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.475955963134766R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtProfissaoMae.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoMae.Style.Font.Bold = False
        Me.txtProfissaoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProfissaoMae.Value = ""
        '
        'TextBox105
        '
        Me.TextBox105.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9860498905181885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Bold = False
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "Situação no emprego:"
        '
        'txtSituacaoEmpregoMae
        '
        Me.txtSituacaoEmpregoMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.984281063079834R), Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R))
        Me.txtSituacaoEmpregoMae.Name = "txtSituacaoEmpregoMae"
        Me.txtSituacaoEmpregoMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.88687515258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtSituacaoEmpregoMae.Style.Color = System.Drawing.Color.Black
        Me.txtSituacaoEmpregoMae.Style.Font.Bold = False
        Me.txtSituacaoEmpregoMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSituacaoEmpregoMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSituacaoEmpregoMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSituacaoEmpregoMae.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9900000095367432R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.169886589050293R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Entidade empregadora:"
        '
        'txtEntidadeEpregadoraMae
        '
        Me.txtEntidadeEpregadoraMae.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.164571285247803R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
        Me.txtEntidadeEpregadoraMae.Name = "txtEntidadeEpregadoraMae"
        Me.txtEntidadeEpregadoraMae.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.706583976745605R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEntidadeEpregadoraMae.Style.Color = System.Drawing.Color.Black
        Me.txtEntidadeEpregadoraMae.Style.Font.Bold = False
        Me.txtEntidadeEpregadoraMae.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEntidadeEpregadoraMae.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntidadeEpregadoraMae.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEntidadeEpregadoraMae.Value = ""
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox122, Me.txtParentescoEENomeEE, Me.txtNomeEE, Me.TextBox113, Me.TextBox112, Me.txtNaturalidadeEE, Me.TextBox127, Me.txtNacionalidadeEE, Me.TextBox111, Me.txtContatoEE, Me.TextBox110, Me.txtFormacaoAcademicaEE, Me.TextBox108, Me.txtProfissaoEE, Me.TextBox109, Me.txtSituacaoEmpregoEE, Me.txtEmailEE, Me.TextBox8, Me.TextBox10, Me.txtMoradaEE, Me.txtProvinciaMoradaEE, Me.TextBox13})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(17.900001525878906R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(5.599999904632568R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox122
        '
        Me.TextBox122.Angle = 270.0R
        Me.TextBox122.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8643702268600464R), Telerik.Reporting.Drawing.Unit.Cm(5.5998969078063965R))
        Me.TextBox122.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Bold = True
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "ENCARREGADO DE EDUCAÇÃO"
        '
        'txtParentescoEENomeEE
        '
        Me.txtParentescoEENomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtParentescoEENomeEE.Name = "txtParentescoEENomeEE"
        Me.txtParentescoEENomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.89657974243164R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtParentescoEENomeEE.Style.Color = System.Drawing.Color.Navy
        Me.txtParentescoEENomeEE.Style.Font.Bold = True
        Me.txtParentescoEENomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtParentescoEENomeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtParentescoEENomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtParentescoEENomeEE.Value = ""
        '
        'txtNomeEE
        '
        Me.txtNomeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0264525413513184R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEE.Name = "txtNomeEE"
        Me.txtNomeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.844701766967773R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNomeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNomeEE.Style.Font.Bold = False
        Me.txtNomeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEE.Value = ""
        '
        'TextBox113
        '
        Me.TextBox113.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0362520217895508R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Bold = False
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "Nome:"
        '
        'TextBox112
        '
        Me.TextBox112.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9360476732254028R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox112.Style.Color = System.Drawing.Color.Navy
        Me.TextBox112.Style.Font.Bold = False
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "Naturalidade:"
        '
        'txtNaturalidadeEE
        '
        Me.txtNaturalidadeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.926562547683716R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.txtNaturalidadeEE.Name = "txtNaturalidadeEE"
        Me.txtNaturalidadeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.944591522216797R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNaturalidadeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadeEE.Style.Font.Bold = False
        Me.txtNaturalidadeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidadeEE.Value = ""
        '
        'TextBox127
        '
        Me.TextBox127.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(1.5000004768371582R))
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0162441730499268R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox127.Style.Color = System.Drawing.Color.Navy
        Me.TextBox127.Style.Font.Bold = False
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "Nacionalidade:"
        '
        'txtNacionalidadeEE
        '
        Me.txtNacionalidadeEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0110278129577637R), Telerik.Reporting.Drawing.Unit.Cm(1.5000004768371582R))
        Me.txtNacionalidadeEE.Name = "txtNacionalidadeEE"
        Me.txtNacionalidadeEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.860126495361328R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNacionalidadeEE.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadeEE.Style.Font.Bold = False
        Me.txtNacionalidadeEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadeEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadeEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidadeEE.Value = ""
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(2.0000007152557373R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Navy
        Me.TextBox111.Style.Font.Bold = False
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "Contacto:"
        '
        'txtContatoEE
        '
        Me.txtContatoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.395200252532959R), Telerik.Reporting.Drawing.Unit.Cm(2.0000007152557373R))
        Me.txtContatoEE.Name = "txtContatoEE"
        Me.txtContatoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.4759521484375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtContatoEE.Style.Color = System.Drawing.Color.Black
        Me.txtContatoEE.Style.Font.Bold = False
        Me.txtContatoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContatoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContatoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContatoEE.Value = ""
        '
        'TextBox110
        '
        Me.TextBox110.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(4.000001430511475R))
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9860498905181885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox110.Style.Color = System.Drawing.Color.Navy
        Me.TextBox110.Style.Font.Bold = False
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "Formação académica:"
        '
        'txtFormacaoAcademicaEE
        '
        Me.txtFormacaoAcademicaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9808337688446045R), Telerik.Reporting.Drawing.Unit.Cm(4.000001430511475R))
        Me.txtFormacaoAcademicaEE.Name = "txtFormacaoAcademicaEE"
        Me.txtFormacaoAcademicaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.89031982421875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFormacaoAcademicaEE.Style.Color = System.Drawing.Color.Black
        Me.txtFormacaoAcademicaEE.Style.Font.Bold = False
        Me.txtFormacaoAcademicaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormacaoAcademicaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormacaoAcademicaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormacaoAcademicaEE.Value = ""
        '
        'TextBox108
        '
        Me.TextBox108.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(4.500001430511475R))
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox108.Style.Color = System.Drawing.Color.Navy
        Me.TextBox108.Style.Font.Bold = False
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "Profissão:"
        '
        'txtProfissaoEE
        '
        Me.txtProfissaoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3950998783111572R), Telerik.Reporting.Drawing.Unit.Cm(4.500002384185791R))
        Me.txtProfissaoEE.Name = "txtProfissaoEE"
        Me.txtProfissaoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.476057052612305R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtProfissaoEE.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoEE.Style.Font.Bold = False
        Me.txtProfissaoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProfissaoEE.Value = ""
        '
        'TextBox109
        '
        Me.TextBox109.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(5.000002384185791R))
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9631361961364746R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Bold = False
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "Situação no emprego:"
        '
        'txtSituacaoEmpregoEE
        '
        Me.txtSituacaoEmpregoEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9579195976257324R), Telerik.Reporting.Drawing.Unit.Cm(5.000002384185791R))
        Me.txtSituacaoEmpregoEE.Name = "txtSituacaoEmpregoEE"
        Me.txtSituacaoEmpregoEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.913236618041992R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtSituacaoEmpregoEE.Style.Color = System.Drawing.Color.Black
        Me.txtSituacaoEmpregoEE.Style.Font.Bold = False
        Me.txtSituacaoEmpregoEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSituacaoEmpregoEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSituacaoEmpregoEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSituacaoEmpregoEE.Value = ""
        '
        'txtEmailEE
        '
        Me.txtEmailEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.395200252532959R), Telerik.Reporting.Drawing.Unit.Cm(2.500000238418579R))
        Me.txtEmailEE.Name = "txtEmailEE"
        Me.txtEmailEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.4759521484375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEE.Style.Color = System.Drawing.Color.Black
        Me.txtEmailEE.Style.Font.Bold = False
        Me.txtEmailEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEE.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(2.500000238418579R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Email:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Morada:"
        '
        'txtMoradaEE
        '
        Me.txtMoradaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.395202398300171R), Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R))
        Me.txtMoradaEE.Name = "txtMoradaEE"
        Me.txtMoradaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.4759521484375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaEE.Style.Color = System.Drawing.Color.Black
        Me.txtMoradaEE.Style.Font.Bold = False
        Me.txtMoradaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMoradaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEE.Value = ""
        '
        'txtProvinciaMoradaEE
        '
        Me.txtProvinciaMoradaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.395202398300171R), Telerik.Reporting.Drawing.Unit.Cm(3.5000016689300537R))
        Me.txtProvinciaMoradaEE.Name = "txtProvinciaMoradaEE"
        Me.txtProvinciaMoradaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.4759521484375R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtProvinciaMoradaEE.Style.Color = System.Drawing.Color.Black
        Me.txtProvinciaMoradaEE.Style.Font.Bold = False
        Me.txtProvinciaMoradaEE.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProvinciaMoradaEE.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProvinciaMoradaEE.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProvinciaMoradaEE.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.974574863910675R), Telerik.Reporting.Drawing.Unit.Cm(3.5000016689300537R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Província:"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8, Me.Panel9, Me.Panel12, Me.Panel13, Me.Panel14, Me.Panel15})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.99946059891954E-05R), Telerik.Reporting.Drawing.Unit.Cm(1.6883336305618286R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(6.411665916442871R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox23, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.txtNumBI, Me.txtValidadeBI, Me.txtCedula, Me.txtPassaporte, Me.txtNacionalidade, Me.txtNaturalidade})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2237500697374344R), Telerik.Reporting.Drawing.Unit.Cm(2.1960415840148926R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(4.022496223449707R))
        Me.Panel5.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2000001072883606R), Telerik.Reporting.Drawing.Unit.Cm(0.19989654421806335R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "N.º doc."
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21833352744579315R), Telerik.Reporting.Drawing.Unit.Cm(0.7156243324279785R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3816663026809692R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Validade:"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21833352744579315R), Telerik.Reporting.Drawing.Unit.Cm(1.2156246900558472R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1816662549972534R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Cédula:"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21833352744579315R), Telerik.Reporting.Drawing.Unit.Cm(1.7156236171722412R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6816661357879639R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "Passaporte:"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21833352744579315R), Telerik.Reporting.Drawing.Unit.Cm(2.7156238555908203R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0285470485687256R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Nacionalidade:"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21833352744579315R), Telerik.Reporting.Drawing.Unit.Cm(2.212916612625122R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.967505693435669R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Bold = False
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "Naturalidade:"
        '
        'txtNumBI
        '
        Me.txtNumBI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6002004146575928R), Telerik.Reporting.Drawing.Unit.Cm(0.19989654421806335R))
        Me.txtNumBI.Name = "txtNumBI"
        Me.txtNumBI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.39979887008667R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNumBI.Style.Color = System.Drawing.Color.Black
        Me.txtNumBI.Style.Font.Bold = False
        Me.txtNumBI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumBI.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNumBI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumBI.Value = ""
        '
        'txtValidadeBI
        '
        Me.txtValidadeBI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6002001762390137R), Telerik.Reporting.Drawing.Unit.Cm(0.7156243324279785R))
        Me.txtValidadeBI.Name = "txtValidadeBI"
        Me.txtValidadeBI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtValidadeBI.Style.Color = System.Drawing.Color.Black
        Me.txtValidadeBI.Style.Font.Bold = False
        Me.txtValidadeBI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtValidadeBI.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtValidadeBI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValidadeBI.Value = ""
        '
        'txtCedula
        '
        Me.txtCedula.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R), Telerik.Reporting.Drawing.Unit.Cm(1.1968742609024048R))
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.41875067353248596R))
        Me.txtCedula.Style.Color = System.Drawing.Color.Black
        Me.txtCedula.Style.Font.Bold = False
        Me.txtCedula.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCedula.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCedula.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCedula.Value = ""
        '
        'txtPassaporte
        '
        Me.txtPassaporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(1.7156246900558472R))
        Me.txtPassaporte.Name = "txtPassaporte"
        Me.txtPassaporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtPassaporte.Style.Color = System.Drawing.Color.Black
        Me.txtPassaporte.Style.Font.Bold = False
        Me.txtPassaporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPassaporte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtPassaporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPassaporte.Value = ""
        '
        'txtNacionalidade
        '
        Me.txtNacionalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2470810413360596R), Telerik.Reporting.Drawing.Unit.Cm(2.7156238555908203R))
        Me.txtNacionalidade.Name = "txtNacionalidade"
        Me.txtNacionalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7529187202453613R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNacionalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidade.Style.Font.Bold = False
        Me.txtNacionalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidade.Value = ""
        '
        'txtNaturalidade
        '
        Me.txtNaturalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.186039686203003R), Telerik.Reporting.Drawing.Unit.Cm(2.212916612625122R))
        Me.txtNaturalidade.Name = "txtNaturalidade"
        Me.txtNaturalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.813960552215576R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNaturalidade.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidade.Style.Font.Bold = False
        Me.txtNaturalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidade.Value = ""
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox32, Me.TextBox34, Me.txtNFiscal, Me.txtNBeneficiario, Me.txtSSaude, Me.txtVacina, Me.TextBox31})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.72374963760376R), Telerik.Reporting.Drawing.Unit.Cm(2.1960415840148926R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.311871528625488R), Telerik.Reporting.Drawing.Unit.Cm(2.315624713897705R))
        Me.Panel6.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08020929992198944R), Telerik.Reporting.Drawing.Unit.Cm(0.12269922345876694R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Bold = False
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "Nº Fiscal:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08020929992198944R), Telerik.Reporting.Drawing.Unit.Cm(0.6254075169563293R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1720926761627197R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Nº Beneficiário:"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08020929992198944R), Telerik.Reporting.Drawing.Unit.Cm(1.1266576051712036R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4606289863586426R), Telerik.Reporting.Drawing.Unit.Cm(0.4014584720134735R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Bold = False
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "S. Saúde:"
        '
        'txtNFiscal
        '
        Me.txtNFiscal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4804097414016724R), Telerik.Reporting.Drawing.Unit.Cm(0.12269922345876694R))
        Me.txtNFiscal.Name = "txtNFiscal"
        Me.txtNFiscal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.711670875549316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNFiscal.Style.Color = System.Drawing.Color.Black
        Me.txtNFiscal.Style.Font.Bold = False
        Me.txtNFiscal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNFiscal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNFiscal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNFiscal.Value = ""
        '
        'txtNBeneficiario
        '
        Me.txtNBeneficiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2789599895477295R), Telerik.Reporting.Drawing.Unit.Cm(0.6254075169563293R))
        Me.txtNBeneficiario.Name = "txtNBeneficiario"
        Me.txtNBeneficiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.911454916000366R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNBeneficiario.Style.Color = System.Drawing.Color.Black
        Me.txtNBeneficiario.Style.Font.Bold = False
        Me.txtNBeneficiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNBeneficiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNBeneficiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNBeneficiario.Value = ""
        '
        'txtSSaude
        '
        Me.txtSSaude.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5804181098937988R), Telerik.Reporting.Drawing.Unit.Cm(1.1266576051712036R))
        Me.txtSSaude.Name = "txtSSaude"
        Me.txtSSaude.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5547980070114136R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtSSaude.Style.Color = System.Drawing.Color.Black
        Me.txtSSaude.Style.Font.Bold = False
        Me.txtSSaude.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSSaude.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSSaude.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSSaude.Value = ""
        '
        'txtVacina
        '
        Me.txtVacina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.59594464302063R), Telerik.Reporting.Drawing.Unit.Cm(1.6270835399627686R))
        Me.txtVacina.Name = "txtVacina"
        Me.txtVacina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5961360931396484R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtVacina.Style.Color = System.Drawing.Color.Black
        Me.txtVacina.Style.Font.Bold = False
        Me.txtVacina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVacina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtVacina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVacina.Value = ""
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08020929992198944R), Telerik.Reporting.Drawing.Unit.Cm(1.6270835399627686R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.479703187942505R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "Validade Vacina: "
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.TextBox74, Me.txtProvinciaMorada, Me.txtMoradaAluno})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.72374963760376R), Telerik.Reporting.Drawing.Unit.Cm(4.723124980926514R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.311871528625488R), Telerik.Reporting.Drawing.Unit.Cm(1.4891678094863892R))
        Me.Panel7.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08624957501888275R), Telerik.Reporting.Drawing.Unit.Cm(0.29187414050102234R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.213751196861267R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Bold = False
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "Morada:"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.08624957501888275R), Telerik.Reporting.Drawing.Unit.Cm(0.8087490797042847R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4545881748199463R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox74.Style.Color = System.Drawing.Color.Navy
        Me.TextBox74.Style.Font.Bold = False
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "Província:"
        '
        'txtProvinciaMorada
        '
        Me.txtProvinciaMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5410377979278564R), Telerik.Reporting.Drawing.Unit.Cm(0.8087490797042847R))
        Me.txtProvinciaMorada.Name = "txtProvinciaMorada"
        Me.txtProvinciaMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.655418872833252R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtProvinciaMorada.Style.Color = System.Drawing.Color.Black
        Me.txtProvinciaMorada.Style.Font.Bold = False
        Me.txtProvinciaMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProvinciaMorada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProvinciaMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProvinciaMorada.Value = ""
        '
        'txtMoradaAluno
        '
        Me.txtMoradaAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.300201177597046R), Telerik.Reporting.Drawing.Unit.Cm(0.29187414050102234R))
        Me.txtMoradaAluno.Name = "txtMoradaAluno"
        Me.txtMoradaAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.896255970001221R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaAluno.Style.Color = System.Drawing.Color.Black
        Me.txtMoradaAluno.Style.Font.Bold = False
        Me.txtMoradaAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMoradaAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaAluno.Value = ""
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEmailAluno, Me.TextBox18, Me.txtTelmAluno, Me.TextBox16, Me.txtTelfAluno, Me.TextBox14})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.242274284362793R), Telerik.Reporting.Drawing.Unit.Cm(2.1731247901916504R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.18063497543335R), Telerik.Reporting.Drawing.Unit.Cm(1.7081257104873657R))
        Me.Panel8.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'txtEmailAluno
        '
        Me.txtEmailAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0816744565963745R), Telerik.Reporting.Drawing.Unit.Cm(1.1000006198883057R))
        Me.txtEmailAluno.Name = "txtEmailAluno"
        Me.txtEmailAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.926966905593872R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailAluno.Style.Color = System.Drawing.Color.Black
        Me.txtEmailAluno.Style.Font.Bold = False
        Me.txtEmailAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmailAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailAluno.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(1.1000006198883057R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.94918292760849R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Email:"
        '
        'txtTelmAluno
        '
        Me.txtTelmAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0816750526428223R), Telerik.Reporting.Drawing.Unit.Cm(0.5972923636436462R))
        Me.txtTelmAluno.Name = "txtTelmAluno"
        Me.txtTelmAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.92071795463562R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelmAluno.Style.Color = System.Drawing.Color.Black
        Me.txtTelmAluno.Style.Font.Bold = False
        Me.txtTelmAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelmAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelmAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelmAluno.Value = ""
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.5972923636436462R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9491838216781616R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Nº Telemóvel:"
        '
        'txtTelfAluno
        '
        Me.txtTelfAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0372915267944336R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtTelfAluno.Name = "txtTelfAluno"
        Me.txtTelfAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.971351146697998R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfAluno.Style.Color = System.Drawing.Color.Black
        Me.txtTelfAluno.Style.Font.Bold = False
        Me.txtTelfAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTelfAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfAluno.Value = ""
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8997983932495117R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Nº Telefone:"
        '
        'Panel9
        '
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox133, Me.TextBox131, Me.txtNumElementosAgregFamiliar, Me.txtNecessidadesEspeciais})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.242274284362793R), Telerik.Reporting.Drawing.Unit.Cm(4.315937042236328R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.18063497543335R), Telerik.Reporting.Drawing.Unit.Cm(1.9026014804840088R))
        Me.Panel9.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.23822619020938873R), Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.486781358718872R), Telerik.Reporting.Drawing.Unit.Cm(0.7056267261505127R))
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Bold = False
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "Necessidades Educ. Especiais:"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2381249964237213R), Telerik.Reporting.Drawing.Unit.Cm(0.23552018404006958R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4868829250335693R), Telerik.Reporting.Drawing.Unit.Cm(0.6612581610679626R))
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Bold = False
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "Nº Elementos Agr. Familiar:"
        '
        'txtNumElementosAgregFamiliar
        '
        Me.txtNumElementosAgregFamiliar.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.725208282470703R), Telerik.Reporting.Drawing.Unit.Cm(0.23552018404006958R))
        Me.txtNumElementosAgregFamiliar.Name = "txtNumElementosAgregFamiliar"
        Me.txtNumElementosAgregFamiliar.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2572929859161377R), Telerik.Reporting.Drawing.Unit.Cm(0.6612581610679626R))
        Me.txtNumElementosAgregFamiliar.Style.Color = System.Drawing.Color.Black
        Me.txtNumElementosAgregFamiliar.Style.Font.Bold = False
        Me.txtNumElementosAgregFamiliar.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumElementosAgregFamiliar.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNumElementosAgregFamiliar.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumElementosAgregFamiliar.Value = ""
        '
        'txtNecessidadesEspeciais
        '
        Me.txtNecessidadesEspeciais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.725208282470703R), Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R))
        Me.txtNecessidadesEspeciais.Name = "txtNecessidadesEspeciais"
        Me.txtNecessidadesEspeciais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2572929859161377R), Telerik.Reporting.Drawing.Unit.Cm(0.7056261897087097R))
        Me.txtNecessidadesEspeciais.Style.Color = System.Drawing.Color.Black
        Me.txtNecessidadesEspeciais.Style.Font.Bold = False
        Me.txtNecessidadesEspeciais.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNecessidadesEspeciais.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNecessidadesEspeciais.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNecessidadesEspeciais.Value = ""
        '
        'Panel12
        '
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtNumProcesso})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5960469245910645R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8244831562042236R), Telerik.Reporting.Drawing.Unit.Cm(0.3735418915748596R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nº Processo: "
        '
        'txtNumProcesso
        '
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8247835636138916R), Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.771162986755371R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNumProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNumProcesso.Style.Font.Bold = False
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso.Value = ""
        '
        'Panel13
        '
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtSexo})
        Me.Panel13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(0.8116663694381714R))
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.595946788787842R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9245833158493042R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Sexo: "
        '
        'txtSexo
        '
        Me.txtSexo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9247836470603943R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSexo.Name = "txtSexo"
        Me.txtSexo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.67106294631958R), Telerik.Reporting.Drawing.Unit.Cm(0.37750157713890076R))
        Me.txtSexo.Style.Color = System.Drawing.Color.Black
        Me.txtSexo.Style.Font.Bold = False
        Me.txtSexo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSexo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSexo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSexo.Value = ""
        '
        'Panel14
        '
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.txtDataNascimento})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2998998165130615R), Telerik.Reporting.Drawing.Unit.Cm(1.4116660356521606R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.595846652984619R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.Panel14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4245834350585938R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Data Nascimento: "
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.424783706665039R), Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1709628105163574R), Telerik.Reporting.Drawing.Unit.Cm(0.37750157713890076R))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Bold = False
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDataNascimento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDataNascimento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataNascimento.Value = ""
        '
        'Panel15
        '
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.txtAnoTurma})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.320111274719238R), Telerik.Reporting.Drawing.Unit.Cm(0.1918753981590271R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.216243743896484R), Telerik.Reporting.Drawing.Unit.Cm(1.6237508058547974R))
        Me.Panel15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8244831562042236R), Telerik.Reporting.Drawing.Unit.Cm(0.3735418915748596R))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Turmas:"
        '
        'txtAnoTurma
        '
        Me.txtAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.3737425208091736R))
        Me.txtAnoTurma.Name = "txtAnoTurma"
        Me.txtAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.21614408493042R), Telerik.Reporting.Drawing.Unit.Cm(1.126258373260498R))
        Me.txtAnoTurma.Style.Color = System.Drawing.Color.Black
        Me.txtAnoTurma.Style.Font.Bold = False
        Me.txtAnoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoTurma.Value = ""
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.516666412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.3125002980232239R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.472506523132324R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAnoLetivo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Black
        Me.txtAnoLetivo.Style.Font.Bold = False
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.684374809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.3125002980232239R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.832090139389038R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Ano Letivo"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.275416612625122R), Telerik.Reporting.Drawing.Unit.Cm(1.0004169940948486R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2320899963378906R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Bold = True
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.507706642150879R), Telerik.Reporting.Drawing.Unit.Cm(1.0004169940948486R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.069584846496582R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txtNomeAluno.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Bold = False
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.200199842453003R), Telerik.Reporting.Drawing.Unit.Cm(0.3125002980232239R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.375216484069824R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Bold = False
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3125002980232239R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Escola"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox69, Me.TextBox91, Me.TextBox92, Me.TextBox90, Me.TextBox89, Me.TextBox88, Me.TextBox87, Me.TextBox86, Me.txtNaturalidadePai, Me.txtNomePai, Me.txtNacionalidadePai, Me.txtContactoPai, Me.txtFormacaoAcademicaPai, Me.txtEmpregoPai, Me.txtProfissaoPai, Me.txtEntidadeEpregadoraPai, Me.TextBox12})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(-6.308157995960073E-09R), Telerik.Reporting.Drawing.Unit.Cm(8.699999809265137R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989171981811523R), Telerik.Reporting.Drawing.Unit.Cm(4.2999982833862305R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox69
        '
        Me.TextBox69.Angle = 270.0R
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8643694519996643R), Telerik.Reporting.Drawing.Unit.Cm(4.2997965812683105R))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Bold = True
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "PAI"
        '
        'TextBox91
        '
        Me.TextBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0698847770690918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox91.Style.Color = System.Drawing.Color.Navy
        Me.TextBox91.Style.Font.Bold = False
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "Nome:"
        '
        'TextBox92
        '
        Me.TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(1.2054157257080078R))
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0211470127105713R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Bold = False
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "Nacionalidade:"
        '
        'TextBox90
        '
        Me.TextBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(0.7027074098587036R))
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.931464672088623R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox90.Style.Color = System.Drawing.Color.Navy
        Me.TextBox90.Style.Font.Bold = False
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "Naturalidade:"
        '
        'TextBox89
        '
        Me.TextBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(1.7081257104873657R))
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Bold = False
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "Contacto:"
        '
        'TextBox88
        '
        Me.TextBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(2.210832357406616R))
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9860498905181885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox88.Style.Color = System.Drawing.Color.Navy
        Me.TextBox88.Style.Font.Bold = False
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "Formação académica:"
        '
        'TextBox87
        '
        Me.TextBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(3.2162489891052246R))
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9860498905181885R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox87.Style.Color = System.Drawing.Color.Navy
        Me.TextBox87.Style.Font.Bold = False
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "Situação no emprego:"
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944838285446167R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.400416612625122R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox86.Style.Color = System.Drawing.Color.Navy
        Me.TextBox86.Style.Font.Bold = False
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Profissão:"
        '
        'txtNaturalidadePai
        '
        Me.txtNaturalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9261484146118164R), Telerik.Reporting.Drawing.Unit.Cm(0.7027074098587036R))
        Me.txtNaturalidadePai.Name = "txtNaturalidadePai"
        Me.txtNaturalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.945009231567383R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNaturalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNaturalidadePai.Style.Font.Bold = False
        Me.txtNaturalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNaturalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNaturalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNaturalidadePai.Value = ""
        '
        'txtNomePai
        '
        Me.txtNomePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0643694400787354R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.806787490844727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNomePai.Style.Color = System.Drawing.Color.Black
        Me.txtNomePai.Style.Font.Bold = False
        Me.txtNomePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomePai.Value = ""
        '
        'txtNacionalidadePai
        '
        Me.txtNacionalidadePai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.015831708908081R), Telerik.Reporting.Drawing.Unit.Cm(1.2054157257080078R))
        Me.txtNacionalidadePai.Name = "txtNacionalidadePai"
        Me.txtNacionalidadePai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.855325698852539R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtNacionalidadePai.Style.Color = System.Drawing.Color.Black
        Me.txtNacionalidadePai.Style.Font.Bold = False
        Me.txtNacionalidadePai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNacionalidadePai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNacionalidadePai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNacionalidadePai.Value = ""
        '
        'txtContactoPai
        '
        Me.txtContactoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3951003551483154R), Telerik.Reporting.Drawing.Unit.Cm(1.7081257104873657R))
        Me.txtContactoPai.Name = "txtContactoPai"
        Me.txtContactoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.476057052612305R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtContactoPai.Style.Color = System.Drawing.Color.Black
        Me.txtContactoPai.Style.Font.Bold = False
        Me.txtContactoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtContactoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtContactoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtContactoPai.Value = ""
        '
        'txtFormacaoAcademicaPai
        '
        Me.txtFormacaoAcademicaPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.984281539916992R), Telerik.Reporting.Drawing.Unit.Cm(2.210832357406616R))
        Me.txtFormacaoAcademicaPai.Name = "txtFormacaoAcademicaPai"
        Me.txtFormacaoAcademicaPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.886876106262207R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFormacaoAcademicaPai.Style.Color = System.Drawing.Color.Black
        Me.txtFormacaoAcademicaPai.Style.Font.Bold = False
        Me.txtFormacaoAcademicaPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFormacaoAcademicaPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtFormacaoAcademicaPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFormacaoAcademicaPai.Value = ""
        '
        'txtEmpregoPai
        '
        Me.txtEmpregoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.984281539916992R), Telerik.Reporting.Drawing.Unit.Cm(3.2162489891052246R))
        Me.txtEmpregoPai.Name = "txtEmpregoPai"
        Me.txtEmpregoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.886877059936523R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpregoPai.Style.Color = System.Drawing.Color.Black
        Me.txtEmpregoPai.Style.Font.Bold = False
        Me.txtEmpregoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmpregoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmpregoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpregoPai.Value = ""
        '
        'txtProfissaoPai
        '
        Me.txtProfissaoPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3951003551483154R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.txtProfissaoPai.Name = "txtProfissaoPai"
        Me.txtProfissaoPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.476058959960938R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtProfissaoPai.Style.Color = System.Drawing.Color.Black
        Me.txtProfissaoPai.Style.Font.Bold = False
        Me.txtProfissaoPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtProfissaoPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtProfissaoPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProfissaoPai.Value = ""
        '
        'txtEntidadeEpregadoraPai
        '
        Me.txtEntidadeEpregadoraPai.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.164569854736328R), Telerik.Reporting.Drawing.Unit.Cm(3.6999990940093994R))
        Me.txtEntidadeEpregadoraPai.Name = "txtEntidadeEpregadoraPai"
        Me.txtEntidadeEpregadoraPai.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.706588745117188R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEntidadeEpregadoraPai.Style.Color = System.Drawing.Color.Black
        Me.txtEntidadeEpregadoraPai.Style.Font.Bold = False
        Me.txtEntidadeEpregadoraPai.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEntidadeEpregadoraPai.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEntidadeEpregadoraPai.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEntidadeEpregadoraPai.Value = ""
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.9944834113121033R), Telerik.Reporting.Drawing.Unit.Cm(3.6999990940093994R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.169886589050293R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Entidade empregadora:"
        '
        'PictureBox1
        '
        Me.PictureBox1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= Fields.FotoAluno")})
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0004169940948486R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199899673461914R), Telerik.Reporting.Drawing.Unit.Cm(2.5495827198028564R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox164, Me.TextBox49, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:dd-MM-yyyy}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.984375R), Telerik.Reporting.Drawing.Unit.Cm(0.9999991655349731R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8187503814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'TextBox49
        '
        Me.TextBox49.Format = "{0:d}"
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.9999991655349731R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox49.Style.Color = System.Drawing.Color.Gray
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "Impresso em:"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7306249141693115R), Telerik.Reporting.Drawing.Unit.Cm(0.047499243170022964R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.586360931396484R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.047499243170022964R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.700000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0908331871032715R), Telerik.Reporting.Drawing.Unit.Cm(0.9999991655349731R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.872084617614746R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.319375038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.047499243170022964R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6718828678131104R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.408958435058594R), Telerik.Reporting.Drawing.Unit.Cm(0.5502076148986816R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.572085380554199R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.5931251049041748R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "FICHA INDIVIDUAL DO ALUNO"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB021.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB021"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.00541114807129R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
