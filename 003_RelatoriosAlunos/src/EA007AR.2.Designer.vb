Namespace Relatorios.Alunos
Partial Class EA007AR
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim group, group1, group2, group3, group27 As Telerik.Reporting.Group
        Dim groupFooterSection As Telerik.Reporting.GroupFooterSection
        Dim HtmlTextBox3, HtmlTextBox4, HtmlTextBox5, HtmlTextBox6, HtmlTextBox7 As Telerik.Reporting.HtmlTextBox
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim PB_Fotografia As Telerik.Reporting.PictureBox
        Dim Shape1, Shape5 As Telerik.Reporting.Shape
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule
        Dim SubReport1 As Telerik.Reporting.SubReport
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11, group12, group13, group14, group15, tableGroup3, group16, group17, group18, group19 As Telerik.Reporting.TableGroup
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1, group20, group21, group22, group23, group24, group25, group26, tableGroup, tableGroup1 As Telerik.Reporting.TableGroup
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group11 = New Telerik.Reporting.TableGroup()
        group12 = New Telerik.Reporting.TableGroup()
        group13 = New Telerik.Reporting.TableGroup()
        group14 = New Telerik.Reporting.TableGroup()
        group15 = New Telerik.Reporting.TableGroup()
        tableGroup3 = New Telerik.Reporting.TableGroup()
        group16 = New Telerik.Reporting.TableGroup()
        group17 = New Telerik.Reporting.TableGroup()
        group18 = New Telerik.Reporting.TableGroup()
        group19 = New Telerik.Reporting.TableGroup()
        detailTableGroup1 = New Telerik.Reporting.TableGroup()
        group20 = New Telerik.Reporting.TableGroup()
        group21 = New Telerik.Reporting.TableGroup()
        group22 = New Telerik.Reporting.TableGroup()
        group23 = New Telerik.Reporting.TableGroup()
        group24 = New Telerik.Reporting.TableGroup()
        group25 = New Telerik.Reporting.TableGroup()
        group26 = New Telerik.Reporting.TableGroup()
        tableGroup = New Telerik.Reporting.TableGroup()
        tableGroup1 = New Telerik.Reporting.TableGroup()
        detailTableGroup2 = New Telerik.Reporting.TableGroup()
        group = New Telerik.Reporting.Group()
        group1 = New Telerik.Reporting.Group()
        group2 = New Telerik.Reporting.Group()
        group3 = New Telerik.Reporting.Group()
        group27 = New Telerik.Reporting.Group()
        styleRule1 = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.tbAluno = New Telerik.Reporting.Table()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.ds = New Telerik.Reporting.ObjectDataSource()
        Me.tbEE = New Telerik.Reporting.Table()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txt_AlunoConcNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoDistNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoFregNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoResidencia = New Telerik.Reporting.TextBox()
        Me.txt_AlunoLocalidade = New Telerik.Reporting.TextBox()
        Me.txt_AlunoTelefone = New Telerik.Reporting.TextBox()
        Me.txt_AlunoTelemovel = New Telerik.Reporting.TextBox()
        Me.txt_AlunoEmail = New Telerik.Reporting.TextBox()
        Me.txt_EE_Residencia = New Telerik.Reporting.TextBox()
        Me.txt_EE_Nome = New Telerik.Reporting.TextBox()
        Me.txt_EE_Localidade = New Telerik.Reporting.TextBox()
        Me.txt_EE_Telefone = New Telerik.Reporting.TextBox()
        Me.txt_EE_Telemovel = New Telerik.Reporting.TextBox()
        Me.txt_EE_EMAIL = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Dim TextBox100, TextBox104, TextBox106, TextBox110, TextBox12, TextBox13, TextBox14, TextBox2, TextBox27, TextBox30, TextBox31, TextBox32, TextBox33, TextBox34, TextBox35, TextBox37, TextBox45, TextBox47, TextBox50, TextBox55, TextBox56, TextBox57, TextBox6, TextBox61 As Telerik.Reporting.TextBox
        Dim TextBox63 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox64, TextBox65, TextBox66, TextBox71, TextBox72, TextBox77, TextBox86, TextBox87, TextBox88, TextBox9, TextBox90, TextBox91 As Telerik.Reporting.TextBox
        Dim TextBox92 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox2 = New Telerik.Reporting.TextBox()
        HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        PB_Fotografia = New Telerik.Reporting.PictureBox()
        Shape5 = New Telerik.Reporting.Shape()
        TextBox61 = New Telerik.Reporting.TextBox()
        TextBox6 = New Telerik.Reporting.TextBox()
        TextBox110 = New Telerik.Reporting.TextBox()
        TextBox50 = New Telerik.Reporting.TextBox()
        TextBox14 = New Telerik.Reporting.TextBox()
        TextBox56 = New Telerik.Reporting.TextBox()
        TextBox64 = New Telerik.Reporting.TextBox()
        TextBox65 = New Telerik.Reporting.TextBox()
        TextBox86 = New Telerik.Reporting.TextBox()
        TextBox88 = New Telerik.Reporting.TextBox()
        TextBox90 = New Telerik.Reporting.TextBox()
        Dim TextBox93 As Telerik.Reporting.TextBox
        Dim TextBox95 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox27 = New Telerik.Reporting.TextBox()
        TextBox66 = New Telerik.Reporting.TextBox()
        TextBox87 = New Telerik.Reporting.TextBox()
        TextBox91 = New Telerik.Reporting.TextBox()
        Dim TextBox96 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox97 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox98 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox99 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        TextBox100 = New Telerik.Reporting.TextBox()
        TextBox31 = New Telerik.Reporting.TextBox()
        TextBox32 = New Telerik.Reporting.TextBox()
        TextBox12 = New Telerik.Reporting.TextBox()
        TextBox13 = New Telerik.Reporting.TextBox()
        TextBox35 = New Telerik.Reporting.TextBox()
        TextBox37 = New Telerik.Reporting.TextBox()
        TextBox45 = New Telerik.Reporting.TextBox()
        TextBox47 = New Telerik.Reporting.TextBox()
        TextBox55 = New Telerik.Reporting.TextBox()
        TextBox57 = New Telerik.Reporting.TextBox()
        TextBox71 = New Telerik.Reporting.TextBox()
        TextBox72 = New Telerik.Reporting.TextBox()
        TextBox77 = New Telerik.Reporting.TextBox()
        TextBox93 = New Telerik.Reporting.TextBox()
        TextBox30 = New Telerik.Reporting.TextBox()
        TextBox33 = New Telerik.Reporting.TextBox()
        Shape1 = New Telerik.Reporting.Shape()
        groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        TextBox34 = New Telerik.Reporting.TextBox()
        HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        TextBox104 = New Telerik.Reporting.TextBox()
        HtmlTextBox7 = New Telerik.Reporting.HtmlTextBox()
        TextBox106 = New Telerik.Reporting.TextBox()
        Dim txtIDRelatorio As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        SubReport1 = New Telerik.Reporting.SubReport()
        TextBox9 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox63
        '
        TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(1.2000014781951904R))
        TextBox63.Name = "TextBox63"
        TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0999977588653564R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        TextBox63.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox63.Style.Visible = True
        TextBox63.Value = "= Fields.NumProcesso"
        '
        'TextBox92
        '
        TextBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.2000004053115845R))
        TextBox92.Name = "TextBox92"
        TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.853958249092102R))
        TextBox92.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox92.Style.Color = System.Drawing.Color.Navy
        TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox92.Value = "= Fields.AnoLectivoSeguinte"
        '
        'TextBox2
        '
        TextBox2.CanGrow = False
        TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        TextBox2.Multiline = False
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.994525909423828R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        TextBox2.Style.Font.Bold = True
        TextBox2.Style.Font.Name = "Microsoft Sans Serif"
        TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox2.TextWrap = False
        TextBox2.Value = "Exmo(a) Senhor(a) Encarregado(a) de Educação do(a) aluno(a) {Fields.NomeAluno} da " & _
            "Turma {Fields.AnoAnterior} {Fields.TurmaAnterior}."
        '
        'HtmlTextBox3
        '
        HtmlTextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        HtmlTextBox3.Name = "HtmlTextBox3"
        HtmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.771831512451172R), Telerik.Reporting.Drawing.Unit.Cm(0.3996994197368622R))
        HtmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox3.Value = "Frequentou em&nbsp;{Fields.AnoLectivoCorrente} o&nbsp;<strong>{Fields.AnoAnterior}" & _
            "</strong>, Turma&nbsp;<strong>{Fields.TurmaAnterior}</strong>:"
        '
        'HtmlTextBox4
        '
        HtmlTextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.832777976989746R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        HtmlTextBox4.Name = "HtmlTextBox4"
        HtmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.727225303649902R), Telerik.Reporting.Drawing.Unit.Cm(0.3996994197368622R))
        HtmlTextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        HtmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox4.Value = "Preencha os campos onde houver alterações"
        '
        'HtmlTextBox5
        '
        HtmlTextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.300000190734863R))
        HtmlTextBox5.Name = "HtmlTextBox5"
        HtmlTextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.5999011397361755R))
        HtmlTextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox5.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong></span> {F" & _
            "ields.TextoRodape}"
        '
        'PB_Fotografia
        '
        PB_Fotografia.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Foto"))
        PB_Fotografia.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.906570434570312R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998226761818R))
        PB_Fotografia.Name = "PB_Fotografia"
        PB_Fotografia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.75R))
        PB_Fotografia.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape5
        '
        Shape5.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-1.8922527544873446E-08R))
        Shape5.Name = "Shape5"
        Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999895095825195R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape5.Stretch = True
        Shape5.Style.LineColor = System.Drawing.Color.Silver
        Shape5.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'TextBox61
        '
        TextBox61.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.BoletimNoTitulo = true, 'BOLETIM', 'RENOVAÇÃO') + ' DE MATRÍCULA'"))
        TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(2.871847629547119R))
        TextBox61.Name = "TextBox61"
        TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98053550720215R), Telerik.Reporting.Drawing.Unit.Cm(0.6279515027999878R))
        TextBox61.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox61.Style.Color = System.Drawing.Color.White
        TextBox61.Style.Font.Bold = True
        TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox61.Value = ""
        '
        'TextBox6
        '
        TextBox6.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Comentario"))
        TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998226761818R))
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.59999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        TextBox6.Style.Color = System.Drawing.Color.Navy
        TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox6.Value = ""
        '
        'TextBox110
        '
        TextBox110.Angle = 0R
        TextBox110.Name = "TextBox110"
        TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9877780675888062R), Telerik.Reporting.Drawing.Unit.Cm(4.499999523162842R))
        TextBox110.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox110.Style.BorderColor.Right = System.Drawing.Color.White
        TextBox110.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox110.Style.Color = System.Drawing.Color.Navy
        TextBox110.Style.Font.Bold = True
        TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox110.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox110.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        TextBox110.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        TextBox110.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox110.StyleName = ""
        TextBox110.Value = "ALUNO"
        '
        'TextBox50
        '
        TextBox50.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.DistritoNaturalidade"))
        TextBox50.Multiline = False
        TextBox50.Name = "TextBox50"
        TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278015136719R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox50.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox50.Style.Color = System.Drawing.Color.Gray
        TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox50.TextWrap = False
        TextBox50.Value = ""
        '
        'TextBox14
        '
        TextBox14.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ConcelhoNaturalidade"))
        TextBox14.Multiline = False
        TextBox14.Name = "TextBox14"
        TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278015136719R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox14.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox14.Style.Color = System.Drawing.Color.Gray
        TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox14.TextWrap = False
        TextBox14.Value = ""
        '
        'TextBox56
        '
        TextBox56.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.FreguesiaNaturalidade"))
        TextBox56.Multiline = False
        TextBox56.Name = "TextBox56"
        TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278015136719R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox56.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox56.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox56.Style.Color = System.Drawing.Color.Gray
        TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox56.TextWrap = False
        TextBox56.Value = ""
        '
        'TextBox64
        '
        TextBox64.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ResidenciaAluno"))
        TextBox64.Multiline = False
        TextBox64.Name = "TextBox64"
        TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278015136719R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox64.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox64.Style.Color = System.Drawing.Color.Gray
        TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox64.TextWrap = False
        TextBox64.Value = ""
        '
        'TextBox65
        '
        TextBox65.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.LocalidadeAluno"))
        TextBox65.Multiline = False
        TextBox65.Name = "TextBox65"
        TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278015136719R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox65.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox65.Style.Color = System.Drawing.Color.Gray
        TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox65.TextWrap = False
        TextBox65.Value = ""
        '
        'TextBox86
        '
        TextBox86.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.TelefoneAluno"))
        TextBox86.Multiline = False
        TextBox86.Name = "TextBox86"
        TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278491973877R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox86.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox86.Style.Color = System.Drawing.Color.Gray
        TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox86.TextWrap = False
        TextBox86.Value = ""
        '
        'TextBox88
        '
        TextBox88.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.TelemovelAluno"))
        TextBox88.Multiline = False
        TextBox88.Name = "TextBox88"
        TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278491973877R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox88.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox88.Style.Color = System.Drawing.Color.Gray
        TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox88.TextWrap = False
        TextBox88.Value = ""
        '
        'TextBox90
        '
        TextBox90.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.EmailAluno"))
        TextBox90.Multiline = False
        TextBox90.Name = "TextBox90"
        TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278491973877R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox90.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox90.Style.Color = System.Drawing.Color.Gray
        TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox90.TextWrap = False
        TextBox90.Value = ""
        '
        'TextBox95
        '
        TextBox95.Name = "TextBox95"
        TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox95.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox95.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox95.StyleName = ""
        TextBox95.Value = " "
        '
        'TextBox27
        '
        TextBox27.Name = "TextBox27"
        TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox27.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox27.StyleName = ""
        TextBox27.Value = " "
        '
        'TextBox66
        '
        TextBox66.Name = "TextBox66"
        TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox66.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox66.StyleName = ""
        TextBox66.Value = " "
        '
        'TextBox87
        '
        TextBox87.Name = "TextBox87"
        TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox87.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox87.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox87.StyleName = ""
        TextBox87.Value = " "
        '
        'TextBox91
        '
        TextBox91.Name = "TextBox91"
        TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox91.StyleName = ""
        TextBox91.Value = " "
        '
        'TextBox96
        '
        TextBox96.Name = "TextBox96"
        TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox96.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox96.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox96.StyleName = ""
        TextBox96.Value = " "
        '
        'TextBox97
        '
        TextBox97.Name = "TextBox97"
        TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox97.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox97.StyleName = ""
        TextBox97.Value = " "
        '
        'TextBox98
        '
        TextBox98.Name = "TextBox98"
        TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox98.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox98.StyleName = ""
        TextBox98.Value = " "
        '
        'TextBox99
        '
        TextBox99.Name = "TextBox99"
        TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox99.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox99.StyleName = ""
        TextBox99.Value = " "
        '
        'TextBox100
        '
        TextBox100.Bindings.Add(New Telerik.Reporting.Binding("Value", "= IIf(Fields.AlunoNEE = true, 'Sim', 'Não')"))
        TextBox100.Multiline = False
        TextBox100.Name = "TextBox100"
        TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.480278491973877R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox100.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox100.Style.Color = System.Drawing.Color.Gray
        TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox100.TextWrap = False
        TextBox100.Value = ""
        '
        'TextBox31
        '
        TextBox31.Name = "TextBox31"
        TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5027081966400146R), Telerik.Reporting.Drawing.Unit.Cm(3.5000014305114746R))
        TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox31.Style.BorderColor.Right = System.Drawing.Color.White
        TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        TextBox31.Style.Color = System.Drawing.Color.Navy
        TextBox31.Style.Font.Bold = True
        TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox31.StyleName = ""
        TextBox31.Value = "ENCARREGADO"
        '
        'TextBox32
        '
        TextBox32.Name = "TextBox32"
        TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5315619111061096R), Telerik.Reporting.Drawing.Unit.Cm(3.5000009536743164R))
        TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox32.Style.BorderColor.Right = System.Drawing.Color.White
        TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox32.Style.Color = System.Drawing.Color.Navy
        TextBox32.Style.Font.Bold = True
        TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(4.0R)
        TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox32.StyleName = ""
        TextBox32.Value = "EDUCAÇÃO"
        '
        'TextBox12
        '
        TextBox12.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NomeEE"))
        TextBox12.KeepTogether = True
        TextBox12.Multiline = False
        TextBox12.Name = "TextBox12"
        TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        TextBox12.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox12.Style.Color = System.Drawing.Color.Gray
        TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox12.TextWrap = False
        TextBox12.Value = ""
        '
        'TextBox13
        '
        TextBox13.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NomeEERM"))
        TextBox13.Multiline = False
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.707188606262207R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox13.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox13.Style.Color = System.Drawing.Color.Gray
        TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox13.TextWrap = False
        TextBox13.Value = ""
        '
        'TextBox35
        '
        TextBox35.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ResidenciaEE"))
        TextBox35.Multiline = False
        TextBox35.Name = "TextBox35"
        TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        TextBox35.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox35.Style.Color = System.Drawing.Color.Gray
        TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox35.TextWrap = False
        TextBox35.Value = ""
        '
        'TextBox37
        '
        TextBox37.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ResidenciaEERM"))
        TextBox37.Multiline = False
        TextBox37.Name = "TextBox37"
        TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.70718765258789R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox37.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox37.Style.Color = System.Drawing.Color.Gray
        TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox37.StyleName = ""
        TextBox37.TextWrap = False
        TextBox37.Value = ""
        '
        'TextBox45
        '
        TextBox45.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.LocalidadeEE"))
        TextBox45.Multiline = False
        TextBox45.Name = "TextBox45"
        TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox45.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox45.Style.Color = System.Drawing.Color.Gray
        TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox45.TextWrap = False
        TextBox45.Value = ""
        '
        'TextBox47
        '
        TextBox47.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.LocalidadeEERM"))
        TextBox47.Multiline = False
        TextBox47.Name = "TextBox47"
        TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.707188606262207R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        TextBox47.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox47.Style.Color = System.Drawing.Color.Gray
        TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox47.StyleName = ""
        TextBox47.TextWrap = False
        TextBox47.Value = ""
        '
        'TextBox55
        '
        TextBox55.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.TelefoneEE"))
        TextBox55.Multiline = False
        TextBox55.Name = "TextBox55"
        TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        TextBox55.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox55.Style.Color = System.Drawing.Color.Gray
        TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox55.TextWrap = False
        TextBox55.Value = ""
        '
        'TextBox57
        '
        TextBox57.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.TelefoneEERM"))
        TextBox57.Multiline = False
        TextBox57.Name = "TextBox57"
        TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.70718765258789R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox57.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox57.Style.Color = System.Drawing.Color.Gray
        TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox57.StyleName = ""
        TextBox57.TextWrap = False
        TextBox57.Value = ""
        '
        'TextBox71
        '
        TextBox71.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.TelemovelEE"))
        TextBox71.Multiline = False
        TextBox71.Name = "TextBox71"
        TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox71.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox71.Style.Color = System.Drawing.Color.Gray
        TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox71.TextWrap = False
        TextBox71.Value = ""
        '
        'TextBox72
        '
        TextBox72.Name = "TextBox72"
        TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.707188606262207R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox72.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox72.StyleName = ""
        TextBox72.Value = " "
        '
        'TextBox77
        '
        TextBox77.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.EmailEE"))
        TextBox77.Multiline = False
        TextBox77.Name = "TextBox77"
        TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox77.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox77.Style.Color = System.Drawing.Color.Gray
        TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox77.TextWrap = False
        TextBox77.Value = ""
        '
        'TextBox93
        '
        TextBox93.Name = "TextBox93"
        TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.70718765258789R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        TextBox93.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox93.StyleName = ""
        TextBox93.Value = " "
        '
        'TextBox30
        '
        TextBox30.Name = "TextBox30"
        TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603129625320435R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        TextBox30.Style.BorderColor.Default = System.Drawing.Color.White
        TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox30.Style.Color = System.Drawing.Color.Navy
        TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox30.StyleName = ""
        TextBox30.Value = "NIF"
        '
        'TextBox33
        '
        TextBox33.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.NIFEE"))
        TextBox33.Multiline = False
        TextBox33.Name = "TextBox33"
        TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.458229064941406R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        TextBox33.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox33.Style.Color = System.Drawing.Color.Gray
        TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox33.StyleName = ""
        TextBox33.TextWrap = False
        '
        'Shape1
        '
        Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(9.0R))
        Shape1.Name = "Shape1"
        Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape1.Style.Color = System.Drawing.Color.Gainsboro
        Shape1.Style.LineColor = System.Drawing.Color.Empty
        Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'groupFooterSection
        '
        groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R)
        groupFooterSection.Name = "groupFooterSection"
        groupFooterSection.Style.Visible = False
        '
        'TextBox34
        '
        TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        TextBox34.Name = "TextBox34"
        TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox34.Value = "Eu abaixo assinado, declaro que me responsabilizo pela frequência e assiduidade d" & _
            "e meu educando."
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
        'TextBox104
        '
        TextBox104.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        TextBox104.Name = "TextBox104"
        TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox104.Value = "Data: __/__/____"
        '
        'HtmlTextBox7
        '
        HtmlTextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        HtmlTextBox7.Name = "HtmlTextBox7"
        HtmlTextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        HtmlTextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        HtmlTextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        HtmlTextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox7.Value = "O(A)  O Director pedagógico:"
        '
        'TextBox106
        '
        TextBox106.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        TextBox106.Name = "TextBox106"
        TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox106.Value = "Data: __/__/____"
        '
        'txtIDRelatorio
        '
        txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        txtIDRelatorio.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Id"))
        txtIDRelatorio.CanShrink = True
        txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.21166664361953735R))
        txtIDRelatorio.Name = "txtIDRelatorio"
        txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9590277671813965R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        txtIDRelatorio.Style.Font.Bold = False
        txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        txtIDRelatorio.TextWrap = False
        txtIDRelatorio.Value = ""
        '
        'SubReport1
        '
        SubReport1.Name = "SubReport1"
        instanceReportSource1.ReportDocument = Nothing
        SubReport1.ReportSource = instanceReportSource1
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {PB_Fotografia, TextBox92, TextBox63, Me.TextBox3, Me.TextBox4, Me.TextBox5, TextBox6})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399800300598145R), Telerik.Reporting.Drawing.Unit.Cm(1.6540597677230835R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Número"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399800300598145R), Telerik.Reporting.Drawing.Unit.Cm(1.2000014781951904R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Processo n.º"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(1.6540597677230835R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = " "
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5999022722244263R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox6, Me.Shape2, TextBox104})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.19990164041519165R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.LineColor = System.Drawing.Color.Black
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox7, Me.Shape3, TextBox106})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.600302696228027R), Telerik.Reporting.Drawing.Unit.Cm(0.19990164041519165R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape3.Style.LineColor = System.Drawing.Color.Black
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.200000524520874R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox2, Me.TextBox7})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.groupHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "O processo de renovação de matrícula do seu educando, nesta escola, foi simplifica" & _
            "do. O aluno(a) será automaticamente inscrito(a) no ano letivo "
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox34})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229168951511383R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(9.900001525878906R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {HtmlTextBox3, HtmlTextBox4, Me.tbAluno, Me.tbEE, Shape1, HtmlTextBox5})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.groupHeaderSection3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'tbAluno
        '
        Me.tbAluno.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9877780675888062R)))
        Me.tbAluno.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9647215604782104R)))
        Me.tbAluno.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.480278491973877R)))
        Me.tbAluno.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(8.720416069030762R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999997019767761R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R)))
        Me.tbAluno.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.tbAluno.Body.SetCellContent(0, 1, Me.TextBox78)
        Me.tbAluno.Body.SetCellContent(1, 1, Me.TextBox26)
        Me.tbAluno.Body.SetCellContent(2, 1, Me.TextBox101)
        Me.tbAluno.Body.SetCellContent(3, 1, Me.TextBox85)
        Me.tbAluno.Body.SetCellContent(4, 1, Me.TextBox89)
        Me.tbAluno.Body.SetCellContent(5, 1, Me.TextBox94)
        Me.tbAluno.Body.SetCellContent(6, 1, Me.TextBox105)
        Me.tbAluno.Body.SetCellContent(7, 1, Me.TextBox109)
        Me.tbAluno.Body.SetCellContent(8, 1, Me.TextBox113)
        Me.tbAluno.Body.SetCellContent(0, 0, TextBox110, 9, 1)
        Me.tbAluno.Body.SetCellContent(0, 2, TextBox50)
        Me.tbAluno.Body.SetCellContent(1, 2, TextBox14)
        Me.tbAluno.Body.SetCellContent(2, 2, TextBox56)
        Me.tbAluno.Body.SetCellContent(3, 2, TextBox64)
        Me.tbAluno.Body.SetCellContent(4, 2, TextBox65)
        Me.tbAluno.Body.SetCellContent(5, 2, TextBox86)
        Me.tbAluno.Body.SetCellContent(6, 2, TextBox88)
        Me.tbAluno.Body.SetCellContent(7, 2, TextBox90)
        Me.tbAluno.Body.SetCellContent(0, 3, TextBox95)
        Me.tbAluno.Body.SetCellContent(1, 3, TextBox27)
        Me.tbAluno.Body.SetCellContent(2, 3, TextBox66)
        Me.tbAluno.Body.SetCellContent(3, 3, TextBox87)
        Me.tbAluno.Body.SetCellContent(4, 3, TextBox91)
        Me.tbAluno.Body.SetCellContent(5, 3, TextBox96)
        Me.tbAluno.Body.SetCellContent(6, 3, TextBox97)
        Me.tbAluno.Body.SetCellContent(7, 3, TextBox98)
        Me.tbAluno.Body.SetCellContent(8, 3, TextBox99)
        Me.tbAluno.Body.SetCellContent(8, 2, TextBox100)
        tableGroup2.Name = "tableGroup2"
        group5.Name = "group5"
        group4.Name = "group4"
        group6.Name = "group6"
        Me.tbAluno.ColumnGroups.Add(tableGroup2)
        Me.tbAluno.ColumnGroups.Add(group5)
        Me.tbAluno.ColumnGroups.Add(group4)
        Me.tbAluno.ColumnGroups.Add(group6)
        Me.tbAluno.DataSource = Me.ds
        Me.tbAluno.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox26, Me.TextBox101, Me.TextBox85, Me.TextBox89, Me.TextBox94, Me.TextBox105, Me.TextBox109, Me.TextBox113, TextBox110, TextBox50, TextBox14, TextBox56, TextBox64, TextBox65, TextBox86, TextBox88, TextBox90, TextBox95, TextBox27, TextBox66, TextBox87, TextBox91, TextBox96, TextBox97, TextBox98, TextBox99, TextBox100})
        Me.tbAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit.Cm(0.6000006794929504R))
        Me.tbAluno.Name = "tbAluno"
        group7.Name = "group7"
        group8.Name = "group8"
        group9.Name = "group9"
        group10.Name = "group10"
        group11.Name = "group11"
        group12.Name = "group12"
        group13.Name = "group13"
        group14.Name = "group14"
        group15.Name = "group15"
        detailTableGroup.ChildGroups.Add(group7)
        detailTableGroup.ChildGroups.Add(group8)
        detailTableGroup.ChildGroups.Add(group9)
        detailTableGroup.ChildGroups.Add(group10)
        detailTableGroup.ChildGroups.Add(group11)
        detailTableGroup.ChildGroups.Add(group12)
        detailTableGroup.ChildGroups.Add(group13)
        detailTableGroup.ChildGroups.Add(group14)
        detailTableGroup.ChildGroups.Add(group15)
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.tbAluno.RowGroups.Add(detailTableGroup)
        Me.tbAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.153194427490234R), Telerik.Reporting.Drawing.Unit.Cm(4.499999523162842R))
        Me.tbAluno.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.tbAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647216796875R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "Dist. Nat."
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647216796875R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Conc. Nat."
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647216796875R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.StyleName = ""
        Me.TextBox101.Value = "Freg. Nat."
        '
        'TextBox85
        '
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647216796875R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Color = System.Drawing.Color.Navy
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.StyleName = ""
        Me.TextBox85.Value = "Residência"
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647216796875R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox89.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.StyleName = ""
        Me.TextBox89.Value = "Localidade"
        '
        'TextBox94
        '
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647217988967896R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox94.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.Color = System.Drawing.Color.Navy
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.StyleName = ""
        Me.TextBox94.Value = "Telefone"
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647217988967896R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox105.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.StyleName = ""
        Me.TextBox105.Value = "Telemóvel"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647217988967896R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.StyleName = ""
        Me.TextBox109.Value = "E-Mail"
        '
        'TextBox113
        '
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9647217988967896R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox113.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.Color = System.Drawing.Color.Navy
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.StyleName = ""
        Me.TextBox113.Value = "NEE"
        '
        'ds
        '
        Me.ds.DataSource = GetType(EA007AR.Formula)
        Me.ds.Name = "ds"
        '
        'tbEE
        '
        Me.tbEE.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5027081966400146R)))
        Me.tbEE.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5315619111061096R)))
        Me.tbEE.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.960312843322754R)))
        Me.tbEE.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.45822811126709R)))
        Me.tbEE.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(8.70719051361084R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000002980232239R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000002980232239R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000002980232239R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.tbEE.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.tbEE.Body.SetCellContent(0, 2, Me.TextBox8)
        Me.tbEE.Body.SetCellContent(0, 3, TextBox12)
        Me.tbEE.Body.SetCellContent(0, 4, TextBox13)
        Me.tbEE.Body.SetCellContent(1, 2, Me.TextBox41)
        Me.tbEE.Body.SetCellContent(1, 3, TextBox35)
        Me.tbEE.Body.SetCellContent(1, 4, TextBox37)
        Me.tbEE.Body.SetCellContent(2, 2, Me.TextBox51)
        Me.tbEE.Body.SetCellContent(2, 3, TextBox45)
        Me.tbEE.Body.SetCellContent(2, 4, TextBox47)
        Me.tbEE.Body.SetCellContent(3, 2, Me.TextBox67)
        Me.tbEE.Body.SetCellContent(3, 3, TextBox55)
        Me.tbEE.Body.SetCellContent(3, 4, TextBox57)
        Me.tbEE.Body.SetCellContent(4, 2, Me.TextBox75)
        Me.tbEE.Body.SetCellContent(4, 3, TextBox71)
        Me.tbEE.Body.SetCellContent(4, 4, TextBox72)
        Me.tbEE.Body.SetCellContent(5, 2, Me.TextBox103)
        Me.tbEE.Body.SetCellContent(5, 3, TextBox77)
        Me.tbEE.Body.SetCellContent(5, 4, TextBox93)
        Me.tbEE.Body.SetCellContent(6, 2, TextBox30)
        Me.tbEE.Body.SetCellContent(6, 3, TextBox33)
        Me.tbEE.Body.SetCellContent(6, 4, Me.TextBox36)
        Me.tbEE.Body.SetCellContent(0, 0, TextBox31, 7, 1)
        Me.tbEE.Body.SetCellContent(0, 1, TextBox32, 7, 1)
        tableGroup3.Name = "tableGroup3"
        group16.Name = "group16"
        group17.Name = "group17"
        group18.Name = "group18"
        group19.Name = "group19"
        Me.tbEE.ColumnGroups.Add(tableGroup3)
        Me.tbEE.ColumnGroups.Add(group16)
        Me.tbEE.ColumnGroups.Add(group17)
        Me.tbEE.ColumnGroups.Add(group18)
        Me.tbEE.ColumnGroups.Add(group19)
        Me.tbEE.DataSource = Me.ds
        Me.tbEE.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, TextBox12, TextBox13, Me.TextBox41, TextBox35, TextBox37, Me.TextBox51, TextBox45, TextBox47, Me.TextBox67, TextBox55, TextBox57, Me.TextBox75, TextBox71, TextBox72, Me.TextBox103, TextBox77, TextBox93, TextBox30, TextBox33, Me.TextBox36, TextBox31, TextBox32})
        Me.tbEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R))
        Me.tbEE.Name = "tbEE"
        group20.Name = "group20"
        group21.Name = "group21"
        group22.Name = "group22"
        group23.Name = "group23"
        group24.Name = "group24"
        group25.Name = "group25"
        group26.Name = "group26"
        detailTableGroup1.ChildGroups.Add(group20)
        detailTableGroup1.ChildGroups.Add(group21)
        detailTableGroup1.ChildGroups.Add(group22)
        detailTableGroup1.ChildGroups.Add(group23)
        detailTableGroup1.ChildGroups.Add(group24)
        detailTableGroup1.ChildGroups.Add(group25)
        detailTableGroup1.ChildGroups.Add(group26)
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.tbEE.RowGroups.Add(detailTableGroup1)
        Me.tbEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.160003662109375R), Telerik.Reporting.Drawing.Unit.Cm(3.5000007152557373R))
        Me.tbEE.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.tbEE.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.StyleName = ""
        Me.TextBox8.Value = "Nome"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Residência"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "Localidade"
        '
        'TextBox67
        '
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Navy
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.StyleName = ""
        Me.TextBox67.Value = "Telefone"
        '
        'TextBox75
        '
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Color = System.Drawing.Color.Navy
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.StyleName = ""
        Me.TextBox75.Value = "Telemóvel"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9603127241134644R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.StyleName = ""
        Me.TextBox103.Value = "E-Mail"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.707192420959473R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.StyleName = ""
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.Visible = True
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8677070140838623R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox9, Me.TextBox19, Me.Table1, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox73, Me.TextBox20, Me.TextBox69, Me.TextBox68, Me.TextBox52})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.Style.Visible = True
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.TextBox1, Me.txtNomeEscola, TextBox61})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.69729232788086R), Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R))
        Me.pbLogoCentral.MimeType = ""
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(16.000993728637695R), Telerik.Reporting.Drawing.Unit.Mm(16.0R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.73935604095459R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Value = " "
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(1.9002000093460083R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98053741455078R), Telerik.Reporting.Drawing.Unit.Cm(0.694382905960083R))
        Me.txtNomeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEscola.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.TextWrap = False
        Me.txtNomeEscola.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.20000067353248596R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {SubReport1})
        Me.detail.Name = "detail"
        '
        'txt_AlunoConcNat
        '
        Me.txt_AlunoConcNat.Name = "txt_AlunoConcNat"
        Me.txt_AlunoConcNat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.515556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_AlunoConcNat.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoConcNat.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoConcNat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoConcNat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoConcNat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoConcNat.StyleName = ""
        '
        'txt_AlunoDistNat
        '
        Me.txt_AlunoDistNat.Name = "txt_AlunoDistNat"
        Me.txt_AlunoDistNat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_AlunoDistNat.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoDistNat.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoDistNat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoDistNat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoDistNat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoDistNat.StyleName = ""
        '
        'txt_AlunoFregNat
        '
        Me.txt_AlunoFregNat.Name = "txt_AlunoFregNat"
        Me.txt_AlunoFregNat.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_AlunoFregNat.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoFregNat.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoFregNat.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoFregNat.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoFregNat.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoFregNat.StyleName = ""
        '
        'txt_AlunoResidencia
        '
        Me.txt_AlunoResidencia.Name = "txt_AlunoResidencia"
        Me.txt_AlunoResidencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_AlunoResidencia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoResidencia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoResidencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoResidencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoResidencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoResidencia.StyleName = ""
        '
        'txt_AlunoLocalidade
        '
        Me.txt_AlunoLocalidade.Name = "txt_AlunoLocalidade"
        Me.txt_AlunoLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_AlunoLocalidade.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoLocalidade.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoLocalidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoLocalidade.StyleName = ""
        '
        'txt_AlunoTelefone
        '
        Me.txt_AlunoTelefone.Name = "txt_AlunoTelefone"
        Me.txt_AlunoTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_AlunoTelefone.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoTelefone.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoTelefone.StyleName = ""
        '
        'txt_AlunoTelemovel
        '
        Me.txt_AlunoTelemovel.Name = "txt_AlunoTelemovel"
        Me.txt_AlunoTelemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_AlunoTelemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoTelemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoTelemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoTelemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoTelemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoTelemovel.StyleName = ""
        '
        'txt_AlunoEmail
        '
        Me.txt_AlunoEmail.Name = "txt_AlunoEmail"
        Me.txt_AlunoEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_AlunoEmail.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_AlunoEmail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_AlunoEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_AlunoEmail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_AlunoEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AlunoEmail.StyleName = ""
        '
        'txt_EE_Residencia
        '
        Me.txt_EE_Residencia.Name = "txt_EE_Residencia"
        Me.txt_EE_Residencia.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.515556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EE_Residencia.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_Residencia.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_Residencia.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_Residencia.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_Residencia.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_Residencia.StyleName = ""
        '
        'txt_EE_Nome
        '
        Me.txt_EE_Nome.Name = "txt_EE_Nome"
        Me.txt_EE_Nome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_EE_Nome.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_Nome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_Nome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_Nome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_Nome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_Nome.StyleName = ""
        '
        'txt_EE_Localidade
        '
        Me.txt_EE_Localidade.Name = "txt_EE_Localidade"
        Me.txt_EE_Localidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EE_Localidade.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_Localidade.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_Localidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_Localidade.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_Localidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_Localidade.StyleName = ""
        '
        'txt_EE_Telefone
        '
        Me.txt_EE_Telefone.Name = "txt_EE_Telefone"
        Me.txt_EE_Telefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EE_Telefone.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_Telefone.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_Telefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_Telefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_Telefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_Telefone.StyleName = ""
        '
        'txt_EE_Telemovel
        '
        Me.txt_EE_Telemovel.Name = "txt_EE_Telemovel"
        Me.txt_EE_Telemovel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txt_EE_Telemovel.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_Telemovel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_Telemovel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_Telemovel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_Telemovel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_Telemovel.StyleName = ""
        '
        'txt_EE_EMAIL
        '
        Me.txt_EE_EMAIL.Name = "txt_EE_EMAIL"
        Me.txt_EE_EMAIL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(65.15556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_EE_EMAIL.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.txt_EE_EMAIL.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txt_EE_EMAIL.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txt_EE_EMAIL.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txt_EE_EMAIL.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_EE_EMAIL.StyleName = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6999021768569946R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, txtIDRelatorio, Me.txtMoradaEscola, Shape5, Me.TextBox111, Me.txt_Impressao})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.20834428071975708R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.900101661682129R), Telerik.Reporting.Drawing.Unit.Cm(0.6118640303611755R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.900102615356445R), Telerik.Reporting.Drawing.Unit.Cm(1.012061357498169R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        Me.txtEmailEscola.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.962636709213257R), Telerik.Reporting.Drawing.Unit.Cm(0.21166664361953735R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.017995834350586R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.TextWrap = False
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox111
        '
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.9122591018676758R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4998994767665863R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "= Now()"
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.9122569561004639R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'TextBox74
        '
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.515556335449219R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox9
        '
        TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1963419914245605R), Telerik.Reporting.Drawing.Unit.Cm(0.391552597284317R))
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.989658355712891R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox9.Value = "= Fields.Instrumento"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.391552597284317R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.178232192993164R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Bold = True
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "INSTRUMENTO"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.866941452026367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox11)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox24
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox15
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.DataSource = Nothing
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox24, Me.TextBox15})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5839362144470215R))
        Me.Table1.Name = "Table1"
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup2)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.189858436584473R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'TextBox10
        '
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.866944789886475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "=Fields.Disciplina"
        '
        'TextBox11
        '
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "=Fields.Grau"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.866944789886475R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox24.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox24.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox24.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "Disciplina"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3229172229766846R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox15.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Grau"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0018528699874878R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.189858436584473R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox16.Style.Color = System.Drawing.Color.White
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "DISCIPLINAS"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.409164428710938R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5174057483673096R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox17.Value = "= Fields.TurmaRegular"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.162158966064453R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2439156770706177R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Turma:"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.24135971069336R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7203004360198975R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox73.Value = "=Fields.AnoRegular"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.319863319396973R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Ano de Escolaridade:"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2170833349227905R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.982915878295898R), Telerik.Reporting.Drawing.Unit.Cm(0.3999992609024048R))
        Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox69.Value = "= Fields.escolaRegular"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(3.354767084121704R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox68.Style.Color = System.Drawing.Color.Navy
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "Escola:"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(2.772683620452881R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.099899291992188R), Telerik.Reporting.Drawing.Unit.Cm(0.3998996615409851R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox52.Style.Color = System.Drawing.Color.White
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "ESCOLA DO ENSINO REGULAR"
        '
        'EA007AR
        '
        Me.DataSource = Me.ds
        group.GroupFooter = groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group.Name = "group"
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Name = "group1"
        group2.GroupFooter = Me.groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Name = "group2"
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.groupHeaderSection3
        group3.Name = "group3"
        group27.GroupFooter = Me.groupFooterSection4
        group27.GroupHeader = Me.groupHeaderSection4
        group27.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group27.Name = "group27"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group1, group2, group3, group27})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EB007"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
