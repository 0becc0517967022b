Partial Class P108
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P108))
        Dim FormattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource4 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource5 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource6 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource7 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim InstanceReportSource8 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group9 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group10 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group11 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.PictureBox8 = New Telerik.Reporting.PictureBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.SubReportLegendaEnquadramento = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape5 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.Shape8 = New Telerik.Reporting.Shape()
        Me.Shape9 = New Telerik.Reporting.Shape()
        Me.Shape10 = New Telerik.Reporting.Shape()
        Me.Shape11 = New Telerik.Reporting.Shape()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Shape12 = New Telerik.Reporting.Shape()
        Me.Shape13 = New Telerik.Reporting.Shape()
        Me.Shape14 = New Telerik.Reporting.Shape()
        Me.Shape15 = New Telerik.Reporting.Shape()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.SubReportLegendaEnquadramento1 = New Telerik.Reporting.SubReport()
        Me.SubReportConsentimentos = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.SubTabelaRenovacaoMatriculaEE = New Telerik.Reporting.SubReport()
        Me.SubTabelaRenovacaoMatriculaAluno = New Telerik.Reporting.SubReport()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(8.5000009536743164R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox16, Me.TextBox15, Me.Shape3, Me.Shape2, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.Shape1, Me.TextBox10, Me.TextBox8, Me.Panel1, Me.TextBox2})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.8002999424934387R), Telerik.Reporting.Drawing.Unit.Cm(8.0999994277954102R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.179075241088867R), Telerik.Reporting.Drawing.Unit.Cm(0.40000030398368835R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox16.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Se respondeu NÃO, terá de, em momento oportuno, deslocar-se a esta escola para pre" & _
            "encher o BOLETIM DE  TRANSFERÊNCIA."
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.0999994277954102R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000000715255737R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "1.1 -"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.09749984741211R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape3.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.086666107177734R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape2.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.297300338745117R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "Não"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.292916297912598R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7935492992401123R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "Sim"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6000998020172119R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.043241500854492R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Black
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "O(a) aluno(a) vai continuar a frequentar esta escola, no ano letivo {Fields.AnoLet" & _
            "ivoSeguinte} ?"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.217916011810303R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999000668525696R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "1 -"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.7945828437805176R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.70979118347168R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97927474975586R), Telerik.Reporting.Drawing.Unit.Cm(0.8999994397163391R))
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Name = "Arial"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = resources.GetString("TextBox10.Value")
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.704374313354492R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97927474975586R), Telerik.Reporting.Drawing.Unit.Cm(0.5841665267944336R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Bold = True
        Me.TextBox8.Style.Font.Name = "Arial"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Exmo(a) Senhor(a) Encarregado(a) de Educação do(a) aluno(a) {Fields.NomeAluno} do" & _
            " {Fields.Ano}  Ano,  Turma {Fields.Turma}."
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox5, Me.PictureBox8, Me.TextBox6, Me.TextBox7, Me.TextBox9, Me.TextBox38, Me.TextBox39})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(1.2114582061767578R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.449999809265137R), Telerik.Reporting.Drawing.Unit.Cm(3.2885422706604004R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09291664510965347R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Name = "Arial"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "ANO LETIVO:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2929165363311768R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1614582538604736R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Name = "Arial"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.AnoLetivo"
        '
        'PictureBox8
        '
        Me.PictureBox8.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= Fields.Foto")})
        Me.PictureBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.543869972229004R), Telerik.Reporting.Drawing.Unit.Cm(0.0999998152256012R))
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(2.1999990940093994R))
        Me.PictureBox8.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8314579725265503R), Telerik.Reporting.Drawing.Unit.Cm(0.9999997615814209R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6308417320251465R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Arial"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.NumProcesso"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09291664510965347R), Telerik.Reporting.Drawing.Unit.Cm(0.9999997615814209R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7383408546447754R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "Arial"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Nº PROC.:"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09291629493236542R), Telerik.Reporting.Drawing.Unit.Cm(2.799999952316284R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7383408546447754R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Nº: ______"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09291629493236542R), Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7383408546447754R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Name = "Arial"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "Nº SIGO:"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.8329167366027832R), Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.622915744781494R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Name = "Arial"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Fields.NumeroSigo"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.16145816445350647R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97927474975586R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Gray
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Boletim de Renovação de Matrícula Simplificado (Ensino Profissional)"
        '
        'groupFooterSection4
        '
        FormattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.LegendaFolhaSeparada", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule10.Style.Visible = False
        Me.groupFooterSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule10})
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0R)
        Me.groupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox100, Me.SubReportLegendaEnquadramento})
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox100
        '
        Me.TextBox100.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox100.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox100.Style.Color = System.Drawing.Color.White
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "LEGENDA"
        '
        'SubReportLegendaEnquadramento
        '
        Me.SubReportLegendaEnquadramento.Docking = Telerik.Reporting.DockingStyle.Top
        Me.SubReportLegendaEnquadramento.KeepTogether = False
        Me.SubReportLegendaEnquadramento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.SubReportLegendaEnquadramento.Name = "SubReportLegendaEnquadramento"
        InstanceReportSource4.ReportDocument = Nothing
        Me.SubReportLegendaEnquadramento.ReportSource = InstanceReportSource4
        Me.SubReportLegendaEnquadramento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.Style.Visible = False
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5058999061584473R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6, Me.Panel7})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox73, Me.TextBox74})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.3059021532535553R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144R))
        Me.Panel6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40936675667762756R), Telerik.Reporting.Drawing.Unit.Cm(0.19999746978282928R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511257648468018R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox73.Value = "O(A) Encarregado(a) de Educação: ________________________"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4093669652938843R), Telerik.Reporting.Drawing.Unit.Cm(0.6001991629600525R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511257648468018R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox74.Value = "Data: ___/___/_______"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox75, Me.TextBox76})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.700201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.3059021532535553R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.299798965454102R), Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144R))
        Me.Panel7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.6001980304718018R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511257648468018R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox75.Value = "Data: ___/___/_______"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.511257648468018R), Telerik.Reporting.Drawing.Unit.Cm(0.4000014066696167R))
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox76.Value = "= Fields.DescricaoQuemAssina"
        '
        'groupHeaderSection1
        '
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraAutorizacaoSaida", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        FormattingRule11.Style.Visible = False
        Me.groupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule11})
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0500001907348633R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.Shape4, Me.Shape5, Me.Shape6, Me.Shape7, Me.Shape8, Me.Shape9, Me.Shape10, Me.Shape11, Me.TextBox40, Me.TextBox42, Me.Shape12, Me.Shape13, Me.Shape14, Me.Shape15, Me.TextBox57})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.1885414570569992R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7935501933097839R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox17.Value = "1.2 -"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.1885414570569992R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.30625057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Autorização de saída da escola:"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.92249870300293R), Telerik.Reporting.Drawing.Unit.Cm(0.1885414570569992R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7935492992401123R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Sim"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.944997787475586R), Telerik.Reporting.Drawing.Unit.Cm(0.1885414570569992R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999991774559021R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Não"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.7498944401741028R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "- Autoriza que o(a) educando(a) se ausente antes do último bloco do dia, mesmo nã" & _
            "o tendo aulas?"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(1.31124746799469R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "- Autoriza que o(a) educando(a) se ausente quando não tiver aulas?"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.793749988079071R), Telerik.Reporting.Drawing.Unit.Cm(1.8726004362106323R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "- Autoriza que o(a) educando(a) se ausente à hora de almoço?"
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.086666107177734R), Telerik.Reporting.Drawing.Unit.Cm(0.7498950362205505R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape4.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape5
        '
        Me.Shape5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.086666107177734R), Telerik.Reporting.Drawing.Unit.Cm(1.31124746799469R))
        Me.Shape5.Name = "Shape5"
        Me.Shape5.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape5.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.086666107177734R), Telerik.Reporting.Drawing.Unit.Cm(1.8726004362106323R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape6.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.09749984741211R), Telerik.Reporting.Drawing.Unit.Cm(0.7498944401741028R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape7.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape8
        '
        Me.Shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.09749984741211R), Telerik.Reporting.Drawing.Unit.Cm(1.31124746799469R))
        Me.Shape8.Name = "Shape8"
        Me.Shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape8.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape9
        '
        Me.Shape9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.09749984741211R), Telerik.Reporting.Drawing.Unit.Cm(1.8726004362106323R))
        Me.Shape9.Name = "Shape9"
        Me.Shape9.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape9.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape10
        '
        Me.Shape10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(2.450000524520874R))
        Me.Shape10.Name = "Shape10"
        Me.Shape10.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape10.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape11
        '
        Me.Shape11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.062707901000977R), Telerik.Reporting.Drawing.Unit.Cm(2.450000524520874R))
        Me.Shape11.Name = "Shape11"
        Me.Shape11.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape11.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7962498068809509R), Telerik.Reporting.Drawing.Unit.Cm(2.450000524520874R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "- Autoriza que o(a) educando(a) se ausente acompanhado?"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(3.0500011444091797R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Black
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "- Autoriza que o(a) educando(a) se ausente em furos?"
        '
        'Shape12
        '
        Me.Shape12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.066457748413086R), Telerik.Reporting.Drawing.Unit.Cm(3.0500011444091797R))
        Me.Shape12.Name = "Shape12"
        Me.Shape12.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape12.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape13
        '
        Me.Shape13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.103748321533203R), Telerik.Reporting.Drawing.Unit.Cm(3.0500011444091797R))
        Me.Shape13.Name = "Shape13"
        Me.Shape13.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape13.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape14
        '
        Me.Shape14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.099998474121094R), Telerik.Reporting.Drawing.Unit.Cm(3.6499998569488525R))
        Me.Shape14.Name = "Shape14"
        Me.Shape14.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape14.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape15
        '
        Me.Shape15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.062707901000977R), Telerik.Reporting.Drawing.Unit.Cm(3.6499998569488525R))
        Me.Shape15.Name = "Shape15"
        Me.Shape15.ShapeType = New Telerik.Reporting.Drawing.Shapes.EllipseShape(0.0R)
        Me.Shape15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.Shape15.Style.Color = System.Drawing.Color.DarkGray
        Me.Shape15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.Shape15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Shape15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7962498068809509R), Telerik.Reporting.Drawing.Unit.Cm(3.6499998569488525R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.306249618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "- Autoriza que o(a) educando(a) se ausente aos intervalos?"
        '
        'groupFooterSection2
        '
        FormattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemObservacoes", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule12.Style.Visible = False
        Me.groupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule12})
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0614581108093262R)
        Me.groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox72})
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.0614581108093262R))
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox72.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox72.Value = "= Fields.Observacoes"
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.Style.Visible = False
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Height", "= IIF(Fields.LegendaFolhaSeparada,CStr(1.3),CStr(2.3)) + ""cm""")})
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(2.299999713897705R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3, Me.SubReportConsentimentos})
        Me.groupFooterSection3.KeepTogether = False
        Me.groupFooterSection3.Name = "groupFooterSection3"
        '
        'Panel3
        '
        Me.Panel3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Visible", "= Not Fields.LegendaFolhaSeparada And Fields.MostraEnquadramento")})
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.SubReportLegendaEnquadramento1})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2499995231628418R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02625846862793R), Telerik.Reporting.Drawing.Unit.Cm(0.9998033046722412R))
        '
        'TextBox48
        '
        Me.TextBox48.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-0.0001967136049643159R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02625846862793R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox48.Style.Color = System.Drawing.Color.White
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "LEGENDA"
        '
        'SubReportLegendaEnquadramento1
        '
        Me.SubReportLegendaEnquadramento1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.SubReportLegendaEnquadramento1.KeepTogether = False
        Me.SubReportLegendaEnquadramento1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.4998032748699188R))
        Me.SubReportLegendaEnquadramento1.Name = "SubReportLegendaEnquadramento1"
        InstanceReportSource5.ReportDocument = Nothing
        Me.SubReportLegendaEnquadramento1.ReportSource = InstanceReportSource5
        Me.SubReportLegendaEnquadramento1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02625846862793R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'SubReportConsentimentos
        '
        Me.SubReportConsentimentos.KeepTogether = False
        Me.SubReportConsentimentos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.SubReportConsentimentos.Name = "SubReportConsentimentos"
        InstanceReportSource6.ReportDocument = Nothing
        Me.SubReportConsentimentos.ReportSource = InstanceReportSource6
        Me.SubReportConsentimentos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.02625846862793R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.Style.Visible = False
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeCursoAnoInicioFim, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoMinEducacao, Me.pbLogoMinTrabalho, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoEsquerda, Me.TextBox1, Me.TextBox3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.619374990463257R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0372915267944336R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.4999997615814209R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01270866394043R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.313333511352539R), Telerik.Reporting.Drawing.Unit.Cm(0.6968750357627869R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.450416564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.6968750357627869R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.276041507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.6968750357627869R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.276041507720947R), Telerik.Reporting.Drawing.Unit.Cm(0.6968750357627869R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999165534973R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox1
        '
        Me.TextBox1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.511458396911621R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox1.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Value = " "
        '
        'TextBox3
        '
        Me.TextBox3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox3.CanGrow = False
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3262500762939453R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.12999999523162842R))
        Me.TextBox3.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Top = System.Drawing.Color.Green
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.553123950958252R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.SubTabelaRenovacaoMatriculaEE, Me.SubTabelaRenovacaoMatriculaAluno})
        Me.detail.Name = "detail"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.21770848333835602R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997999310493469R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "2 -"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.6007169485092163R), Telerik.Reporting.Drawing.Unit.Cm(0.21770957112312317R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.899283409118652R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "Dados pessoais em relação ao ano letivo {Fields.AnoLetivoCorrente}:"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.380200386047363R), Telerik.Reporting.Drawing.Unit.Cm(0.21770957112312317R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.702299118041992R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Black
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Preencha os campos onde houve alterações"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.579999923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.2199999988079071R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8000003695487976R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "2.1 -"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6003495454788208R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox78
        '
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01270866394043R), Telerik.Reporting.Drawing.Unit.Cm(0.6614583134651184R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.01270866394043R), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.816666603088379R), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.123857021331787R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.849999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.47999998927116394R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1112499237060547R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'SubTabelaRenovacaoMatriculaEE
        '
        Me.SubTabelaRenovacaoMatriculaEE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2531230449676514R))
        Me.SubTabelaRenovacaoMatriculaEE.Name = "SubTabelaRenovacaoMatriculaEE"
        InstanceReportSource7.ReportDocument = Nothing
        Me.SubTabelaRenovacaoMatriculaEE.ReportSource = InstanceReportSource7
        Me.SubTabelaRenovacaoMatriculaEE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        '
        'SubTabelaRenovacaoMatriculaAluno
        '
        Me.SubTabelaRenovacaoMatriculaAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0499999523162842R))
        Me.SubTabelaRenovacaoMatriculaAluno.Name = "SubTabelaRenovacaoMatriculaAluno"
        InstanceReportSource8.ReportDocument = Nothing
        Me.SubTabelaRenovacaoMatriculaAluno.ReportSource = InstanceReportSource8
        Me.SubTabelaRenovacaoMatriculaAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R))
        '
        'P108
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group1.Name = "group"
        group4.GroupFooter = Me.groupFooterSection4
        group4.GroupHeader = Me.groupHeaderSection4
        group4.Name = "group4"
        group9.GroupFooter = Me.groupFooterSection1
        group9.GroupHeader = Me.groupHeaderSection1
        group9.Name = "group1"
        group10.GroupFooter = Me.groupFooterSection2
        group10.GroupHeader = Me.groupHeaderSection2
        group10.Name = "group2"
        group11.GroupFooter = Me.groupFooterSection3
        group11.GroupHeader = Me.groupHeaderSection3
        group11.Name = "group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group4, group9, group10, group11})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio_BRMS_P108"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule3})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
