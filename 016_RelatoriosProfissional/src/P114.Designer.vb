Partial Class P114
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim styleRule8 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtParaEfeitosdeAcessoPasse = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtTipoDocID = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtNumDocID = New Telerik.Reporting.TextBox()
        Me.txtDataNascimento = New Telerik.Reporting.TextBox()
        Me.txtMoradaAluno = New Telerik.Reporting.TextBox()
        Me.txtFreguesia = New Telerik.Reporting.TextBox()
        Me.txtConcelho = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtDataEmissaoDoc = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtEstaMatriculadoNestaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.txt_OutroTexto = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txt_BenEscalaoA = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.txtCodigoEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaAtividadesLetivas = New Telerik.Reporting.TextBox()
        Me.txtFreguesiaEscola = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostalEscola = New Telerik.Reporting.TextBox()
        Me.txtConcelhoEscola = New Telerik.Reporting.TextBox()
        Me.txtTelefoneEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.txt_BenEscalaoB = New Telerik.Reporting.TextBox()
        Me.txt_NaoBenif = New Telerik.Reporting.TextBox()
        Me.txtCursoNoturno = New Telerik.Reporting.TextBox()
        Me.txt_outro = New Telerik.Reporting.TextBox()
        Me.txtResideAreasServidas = New Telerik.Reporting.TextBox()
        Me.txt_menos4km = New Telerik.Reporting.TextBox()
        Me.txt_menos3km = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999996662139893R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoMinEducacao, Me.pbLogoMinTrabalho, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoEsquerda, Me.TextBox3, Me.TextBox18})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2489583492279053R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01270866394043R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.313333511352539R), Telerik.Reporting.Drawing.Unit.Cm(0.796875R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.450416564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.796875R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.276041507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.796875R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.276041507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.796875R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox3
        '
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000099182128906R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Value = " "
        '
        'TextBox18
        '
        Me.TextBox18.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox18.CanGrow = False
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2852084636688232R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000099182128906R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox18.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(8.976378440856934R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtParaEfeitosdeAcessoPasse, Me.Panel1, Me.txtEstaMatriculadoNestaEscola, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.txt_OutroTexto, Me.TextBox25, Me.TextBox26, Me.txt_BenEscalaoA, Me.TextBox29, Me.TextBox30, Me.Panel2, Me.TextBox55, Me.Shape9, Me.TextBox56, Me.txt_BenEscalaoB, Me.txt_NaoBenif, Me.txtCursoNoturno, Me.txt_outro, Me.txtResideAreasServidas, Me.txt_menos4km, Me.txt_menos3km})
        Me.detail.Name = "detail"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1999996304512024R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.LineColor = System.Drawing.Color.Black
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "DECLARAÇÃO DE MATRÍCULA"
        '
        'txtParaEfeitosdeAcessoPasse
        '
        Me.txtParaEfeitosdeAcessoPasse.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4999998807907104R))
        Me.txtParaEfeitosdeAcessoPasse.Name = "txtParaEfeitosdeAcessoPasse"
        Me.txtParaEfeitosdeAcessoPasse.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.967416763305664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtParaEfeitosdeAcessoPasse.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtParaEfeitosdeAcessoPasse.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtParaEfeitosdeAcessoPasse.Value = ""
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtTipoDocID, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.txtNomeAluno, Me.txtNumDocID, Me.txtDataNascimento, Me.txtMoradaAluno, Me.txtFreguesia, Me.txtConcelho, Me.txtCodigoPostal, Me.txtDataEmissaoDoc, Me.TextBox4})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(3.299999475479126R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Value = "Nome:"
        '
        'txtTipoDocID
        '
        Me.txtTipoDocID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R), Telerik.Reporting.Drawing.Unit.Cm(0.7000002861022949R))
        Me.txtTipoDocID.Name = "txtTipoDocID"
        Me.txtTipoDocID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999997854232788R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTipoDocID.Style.Color = System.Drawing.Color.Navy
        Me.txtTipoDocID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTipoDocID.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999996304512024R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Value = "Data de Nascimento:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox8.Value = "Morada:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999996304512024R), Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Value = "Freguesia:"
        '
        'TextBox10
        '
        Me.TextBox10.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3000009059906006R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Value = "Código Postal:"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.386874198913574R), Telerik.Reporting.Drawing.Unit.Cm(2.1999990940093994R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Value = "Concelho:"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3001999855041504R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.498199462890625R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeAluno.Value = ""
        '
        'txtNumDocID
        '
        Me.txtNumDocID.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.30020010471344R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.txtNumDocID.Name = "txtNumDocID"
        Me.txtNumDocID.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.689799785614014R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNumDocID.Style.Color = System.Drawing.Color.Black
        Me.txtNumDocID.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNumDocID.Value = ""
        '
        'txtDataNascimento
        '
        Me.txtDataNascimento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        Me.txtDataNascimento.Name = "txtDataNascimento"
        Me.txtDataNascimento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtDataNascimento.Style.Color = System.Drawing.Color.Black
        Me.txtDataNascimento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDataNascimento.Value = ""
        '
        'txtMoradaAluno
        '
        Me.txtMoradaAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6002002954483032R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.txtMoradaAluno.Name = "txtMoradaAluno"
        Me.txtMoradaAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.199800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtMoradaAluno.Style.Color = System.Drawing.Color.Black
        Me.txtMoradaAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMoradaAluno.Value = ""
        '
        'txtFreguesia
        '
        Me.txtFreguesia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002000093460083R), Telerik.Reporting.Drawing.Unit.Cm(2.1999990940093994R))
        Me.txtFreguesia.Name = "txtFreguesia"
        Me.txtFreguesia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.299799919128418R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFreguesia.Style.Color = System.Drawing.Color.Black
        Me.txtFreguesia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFreguesia.Value = ""
        '
        'txtConcelho
        '
        Me.txtConcelho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.087075233459473R), Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R))
        Me.txtConcelho.Name = "txtConcelho"
        Me.txtConcelho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.712924957275391R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtConcelho.Style.Color = System.Drawing.Color.Black
        Me.txtConcelho.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtConcelho.Value = ""
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.2997989654541R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoPostal.Value = ""
        '
        'txtDataEmissaoDoc
        '
        Me.txtDataEmissaoDoc.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.881032943725586R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.txtDataEmissaoDoc.Name = "txtDataEmissaoDoc"
        Me.txtDataEmissaoDoc.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.917367458343506R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtDataEmissaoDoc.Style.Color = System.Drawing.Color.Black
        Me.txtDataEmissaoDoc.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtDataEmissaoDoc.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.000832557678223R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Value = "emitido em:"
        '
        'txtEstaMatriculadoNestaEscola
        '
        Me.txtEstaMatriculadoNestaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.099999904632568R))
        Me.txtEstaMatriculadoNestaEscola.Name = "txtEstaMatriculadoNestaEscola"
        Me.txtEstaMatriculadoNestaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.967416763305664R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        Me.txtEstaMatriculadoNestaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEstaMatriculadoNestaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtEstaMatriculadoNestaEscola.Value = ""
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(7.59999942779541R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.36741828918457R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox20.Value = "Reside a menos de 3km do estabelecimento de ensino (sem refeitório):"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(8.173896789550781R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.36741828918457R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox21.Value = "Reside a menos de 4km do estabelecimento de ensino (com refeitório):"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(8.747794151306152R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.30000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Value = "Frequenta curso noturno (não tendo sido obrigatoriamente deslocado de curso diu" &
    "rno para frequencia de curso noturno):"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(9.321695327758789R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.30000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.7783046364784241R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Value = "Reside nas areas servidas por transportes urbanos e suburbanos das regiões de Li" &
    "sboa e Porto (exceto alunos do ensino básico):"
        '
        'txt_OutroTexto
        '
        Me.txt_OutroTexto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(10.273905754089355R))
        Me.txt_OutroTexto.Name = "txt_OutroTexto"
        Me.txt_OutroTexto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.30000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txt_OutroTexto.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txt_OutroTexto.Value = "Outro: ___________________________________________________________________________________________"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(11.899999618530273R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.967416763305664R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox25.Value = "Mais se declara que o aluno (colocar uma cruz na opção correta):"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(13.014721870422363R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.36741828918457R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox26.Value = "É beneficiário do Escalão ""A"" da Ação Social Escolar"
        '
        'txt_BenEscalaoA
        '
        Me.txt_BenEscalaoA.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.330013275146484R), Telerik.Reporting.Drawing.Unit.Cm(13.014723777770996R))
        Me.txt_BenEscalaoA.Name = "txt_BenEscalaoA"
        Me.txt_BenEscalaoA.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_BenEscalaoA.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_BenEscalaoA.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_BenEscalaoA.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_BenEscalaoA.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_BenEscalaoA.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BenEscalaoA.Value = " "
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.2001001238822937R), Telerik.Reporting.Drawing.Unit.Cm(13.530726432800293R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.36741828918457R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox29.Value = "É beneficiário do Escalão ""B"" da Ação Social Escolar"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(14.046723365783691R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.36741828918457R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox30.Value = "Não é beneficiário da Ação Social Escolar"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox41, Me.TextBox43, Me.txtEscola, Me.txtCodigoEscola, Me.txtMoradaAtividadesLetivas, Me.txtFreguesiaEscola, Me.txtCodigoPostalEscola, Me.txtConcelhoEscola, Me.txtTelefoneEscola, Me.txtFaxEscola, Me.TextBox52, Me.TextBox53, Me.txtEmailEscola})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(15.5R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(3.3000001907348633R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox32.Value = "Estabelecimento de Ensino:"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000003278255463R), Telerik.Reporting.Drawing.Unit.Cm(0.7000002861022949R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox33.Value = "Código:"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999996304512024R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox34.Value = "Morada das atividades letivas:"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox35.Value = "Freguesia:"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.1999996304512024R), Telerik.Reporting.Drawing.Unit.Cm(2.1999995708465576R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox36.Value = "Código Postal:"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.500001072883606R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox41.Value = "Telefone:"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.386874198913574R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox43.Value = "Concelho:"
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.30019998550415R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.499798774719238R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEscola.Value = ""
        '
        'txtCodigoEscola
        '
        Me.txtCodigoEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500199794769287R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.txtCodigoEscola.Name = "txtCodigoEscola"
        Me.txtCodigoEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.299800872802734R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtCodigoEscola.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoEscola.Value = ""
        '
        'txtMoradaAtividadesLetivas
        '
        Me.txtMoradaAtividadesLetivas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.70020055770874R), Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R))
        Me.txtMoradaAtividadesLetivas.Name = "txtMoradaAtividadesLetivas"
        Me.txtMoradaAtividadesLetivas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.099800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtMoradaAtividadesLetivas.Style.Color = System.Drawing.Color.Black
        Me.txtMoradaAtividadesLetivas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMoradaAtividadesLetivas.Value = ""
        '
        'txtFreguesiaEscola
        '
        Me.txtFreguesiaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9002001285552979R), Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R))
        Me.txtFreguesiaEscola.Name = "txtFreguesiaEscola"
        Me.txtFreguesiaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.299800872802734R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFreguesiaEscola.Style.Color = System.Drawing.Color.Black
        Me.txtFreguesiaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFreguesiaEscola.Value = ""
        '
        'txtCodigoPostalEscola
        '
        Me.txtCodigoPostalEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit.Cm(2.1999990940093994R))
        Me.txtCodigoPostalEscola.Name = "txtCodigoPostalEscola"
        Me.txtCodigoPostalEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.299800872802734R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtCodigoPostalEscola.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostalEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoPostalEscola.Value = ""
        '
        'txtConcelhoEscola
        '
        Me.txtConcelhoEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.087075233459473R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        Me.txtConcelhoEscola.Name = "txtConcelhoEscola"
        Me.txtConcelhoEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.712924957275391R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtConcelhoEscola.Style.Color = System.Drawing.Color.Black
        Me.txtConcelhoEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtConcelhoEscola.Value = ""
        '
        'txtTelefoneEscola
        '
        Me.txtTelefoneEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7002003192901611R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.txtTelefoneEscola.Name = "txtTelefoneEscola"
        Me.txtTelefoneEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8998003005981445R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtTelefoneEscola.Style.Color = System.Drawing.Color.Black
        Me.txtTelefoneEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTelefoneEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.239052772521973R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3998000621795654R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Black
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtFaxEscola.Value = ""
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8388535976409912R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox52.Value = "Fax:"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0999993085861206R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox53.Style.Color = System.Drawing.Color.Navy
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox53.Value = "Email:"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.500200271606445R), Telerik.Reporting.Drawing.Unit.Cm(2.6999988555908203R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.298199653625488R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEmailEscola.Value = ""
        '
        'TextBox55
        '
        Me.TextBox55.Format = "{0:d}"
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(20.700000762939453R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Black
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Value = ""
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.400001525878906R), Telerik.Reporting.Drawing.Unit.Cm(21.770553588867188R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099799633026123R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.386873245239258R), Telerik.Reporting.Drawing.Unit.Cm(21.903045654296875R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.099800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox56.Style.Color = System.Drawing.Color.Black
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox56.Value = "(Assinatura e selo branco ou carimbo)"
        '
        'txt_BenEscalaoB
        '
        Me.txt_BenEscalaoB.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.330013275146484R), Telerik.Reporting.Drawing.Unit.Cm(13.530725479125977R))
        Me.txt_BenEscalaoB.Name = "txt_BenEscalaoB"
        Me.txt_BenEscalaoB.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_BenEscalaoB.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_BenEscalaoB.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_BenEscalaoB.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_BenEscalaoB.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_BenEscalaoB.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_BenEscalaoB.Value = " "
        '
        'txt_NaoBenif
        '
        Me.txt_NaoBenif.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.330013275146484R), Telerik.Reporting.Drawing.Unit.Cm(14.046723365783691R))
        Me.txt_NaoBenif.Name = "txt_NaoBenif"
        Me.txt_NaoBenif.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_NaoBenif.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_NaoBenif.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_NaoBenif.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_NaoBenif.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_NaoBenif.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_NaoBenif.Value = " "
        '
        'txtCursoNoturno
        '
        Me.txtCursoNoturno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.337512969970703R), Telerik.Reporting.Drawing.Unit.Cm(8.747794151306152R))
        Me.txtCursoNoturno.Name = "txtCursoNoturno"
        Me.txtCursoNoturno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtCursoNoturno.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtCursoNoturno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCursoNoturno.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCursoNoturno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCursoNoturno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCursoNoturno.Value = " "
        '
        'txt_outro
        '
        Me.txt_outro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.339599609375R), Telerik.Reporting.Drawing.Unit.Cm(10.272832870483398R))
        Me.txt_outro.Name = "txt_outro"
        Me.txt_outro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_outro.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_outro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_outro.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_outro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_outro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_outro.Value = " "
        '
        'txtResideAreasServidas
        '
        Me.txtResideAreasServidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.337512969970703R), Telerik.Reporting.Drawing.Unit.Cm(9.320622444152832R))
        Me.txtResideAreasServidas.Name = "txtResideAreasServidas"
        Me.txtResideAreasServidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtResideAreasServidas.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txtResideAreasServidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtResideAreasServidas.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtResideAreasServidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtResideAreasServidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtResideAreasServidas.Value = " "
        '
        'txt_menos4km
        '
        Me.txt_menos4km.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.339599609375R), Telerik.Reporting.Drawing.Unit.Cm(8.17282485961914R))
        Me.txt_menos4km.Name = "txt_menos4km"
        Me.txt_menos4km.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_menos4km.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_menos4km.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_menos4km.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_menos4km.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_menos4km.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_menos4km.Value = " "
        '
        'txt_menos3km
        '
        Me.txt_menos3km.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.337512969970703R), Telerik.Reporting.Drawing.Unit.Cm(7.600000381469727R))
        Me.txt_menos3km.Name = "txt_menos3km"
        Me.txt_menos3km.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txt_menos3km.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.txt_menos3km.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_menos3km.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txt_menos3km.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_menos3km.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_menos3km.Value = " "
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.099996566772461R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox80, Me.TextBox79, Me.TextBox78})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.16145655512809753R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.611357688903809R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6112481951713562R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.811458110809326R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0610398054122925R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.811458110809326R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.849999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.24458156526088715R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.816967010498047R), Telerik.Reporting.Drawing.Unit.Cm(0.16145655512809753R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.123857021331787R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01300811767578R), Telerik.Reporting.Drawing.Unit.Cm(0.16145655512809753R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox78
        '
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01300811767578R), Telerik.Reporting.Drawing.Unit.Cm(0.6112481951713562R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'Report1
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Report1"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule8.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule8})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents txtTipoDocID As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents txt_OutroTexto As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents txt_BenEscalaoA As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents Shape9 As Telerik.Reporting.Shape
    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtParaEfeitosdeAcessoPasse As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtNumDocID As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaAluno As Telerik.Reporting.TextBox
    Private WithEvents txtFreguesia As Telerik.Reporting.TextBox
    Private WithEvents txtConcelho As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaAtividadesLetivas As Telerik.Reporting.TextBox
    Private WithEvents txtConcelhoEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFreguesiaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostalEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelefoneEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEstaMatriculadoNestaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txt_BenEscalaoB As Telerik.Reporting.TextBox
    Friend WithEvents txt_NaoBenif As Telerik.Reporting.TextBox
    Friend WithEvents txtCursoNoturno As Telerik.Reporting.TextBox
    Friend WithEvents txt_outro As Telerik.Reporting.TextBox
    Friend WithEvents txtResideAreasServidas As Telerik.Reporting.TextBox
    Friend WithEvents txt_menos4km As Telerik.Reporting.TextBox
    Friend WithEvents txt_menos3km As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents txtDataEmissaoDoc As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
End Class
