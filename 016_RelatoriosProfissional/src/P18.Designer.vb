Partial Class P18
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Friend WithEvents lblTurma As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Friend WithEvents lblTituloRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso01 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso02 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso03 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso04 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso05 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso06 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso07 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso08 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso09 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso10 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso11 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso12 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso13 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso14 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso15 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso16 As Telerik.Reporting.TextBox
    Friend WithEvents txtModuloAtraso17 As Telerik.Reporting.TextBox
    Friend WithEvents ghsModulosAluno As Telerik.Reporting.GroupHeaderSection
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents lblModulos As Telerik.Reporting.TextBox
    Friend WithEvents gfsModulosAluno As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.gfsModulosAluno = New Telerik.Reporting.GroupFooterSection()
        Me.ghsModulosAluno = New Telerik.Reporting.GroupHeaderSection()
        Me.txtNumProcesso = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.lblModulos = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.lblTituloRelatorio = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.lblTurma = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtDisciplina = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso01 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso02 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso03 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso04 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso05 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso06 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso07 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso08 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso09 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso10 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso11 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso12 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso13 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso14 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso15 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso16 = New Telerik.Reporting.TextBox()
        Me.txtModuloAtraso17 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gfsModulosAluno.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.gfsModulosAluno.Name = "gfsModulosAluno"
        Me.ghsModulosAluno.Height = Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R)
        Me.ghsModulosAluno.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNumProcesso, Me.txtNomeAluno, Me.lblModulos})
        Me.ghsModulosAluno.Name = "ghsModulosAluno"
        Me.txtNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.29989972710609436R))
        Me.txtNumProcesso.Name = "txtNumProcesso"
        Me.txtNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtNumProcesso.Style.BorderColor.Default = System.Drawing.Color.Lavender
        Me.txtNumProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNumProcesso.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.txtNumProcesso.Style.Color = System.Drawing.Color.Navy
        Me.txtNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNumProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumProcesso.Value = "= Fields.NumProcesso"
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.397678852081299R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = "= Fields.Nome"
        Me.lblModulos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.997879505157471R), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854R))
        Me.lblModulos.Name = "lblModulos"
        Me.lblModulos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.lblModulos.Style.Color = System.Drawing.Color.Navy
        Me.lblModulos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblModulos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblModulos.Value = "MÓDULOS/UFCD EM ATRASO"
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblTituloRelatorio, Me.txtAnoLetivo, Me.lblTurma, Me.txtNomeTurma, Me.Shape2, Me.txtNomeCursoAnoInicioFim, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtNomeEscola, Me.Shape1, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoMinTrabalho})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.lblTituloRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.200200319290161R), Telerik.Reporting.Drawing.Unit.Cm(3.680833101272583R))
        Me.lblTituloRelatorio.Name = "lblTituloRelatorio"
        Me.lblTituloRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.916624069213867R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.lblTituloRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.lblTituloRelatorio.Style.Font.Bold = True
        Me.lblTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.lblTituloRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTituloRelatorio.TextWrap = True
        Me.lblTituloRelatorio.Value = "Relação de Alunos com Módulos/UFCD em Atraso/Por Disciplina"
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.680833101272583R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.5999996662139893R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        Me.lblTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.117025375366211R), Telerik.Reporting.Drawing.Unit.Cm(3.680833101272583R))
        Me.lblTurma.Name = "lblTurma"
        Me.lblTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.lblTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTurma.Value = "Turma:"
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.417224884033203R), Telerik.Reporting.Drawing.Unit.Cm(3.680833101272583R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.510071039199829R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtNomeTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.2839584350585938R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208148956299R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.987499713897705R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1516666412353516R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.524999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.847291469573975R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.19685040414333344R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDisciplina, Me.txtModuloAtraso01, Me.txtModuloAtraso02, Me.txtModuloAtraso03, Me.txtModuloAtraso04, Me.txtModuloAtraso05, Me.txtModuloAtraso06, Me.txtModuloAtraso07, Me.txtModuloAtraso08, Me.txtModuloAtraso09, Me.txtModuloAtraso10, Me.txtModuloAtraso11, Me.txtModuloAtraso12, Me.txtModuloAtraso13, Me.txtModuloAtraso14, Me.txtModuloAtraso15, Me.txtModuloAtraso16, Me.txtModuloAtraso17})
        Me.detail.Name = "detail"
        Me.txtDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.597679138183594R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisciplina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisciplina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisciplina.Value = "= Fields.Disciplina"
        Me.txtModuloAtraso01.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso01.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.997879505157471R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso01.Name = "txtModuloAtraso01"
        Me.txtModuloAtraso01.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469947099685669R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso01.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso01.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso01.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso01.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso01.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso01.Value = "= Fields.ModuloAtraso1"
        Me.txtModuloAtraso02.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso02.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.645074844360352R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso02.Name = "txtModuloAtraso02"
        Me.txtModuloAtraso02.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso02.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso02.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso02.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso02.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso02.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso02.Value = "= Fields.ModuloAtraso2"
        Me.txtModuloAtraso03.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso03.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.292269706726074R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso03.Name = "txtModuloAtraso03"
        Me.txtModuloAtraso03.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso03.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso03.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso03.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso03.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso03.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso03.Value = "= Fields.ModuloAtraso3"
        Me.txtModuloAtraso04.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso04.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.93946361541748R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso04.Name = "txtModuloAtraso04"
        Me.txtModuloAtraso04.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso04.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso04.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso04.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso04.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso04.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso04.Value = "= Fields.ModuloAtraso4"
        Me.txtModuloAtraso05.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso05.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.586658477783203R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso05.Name = "txtModuloAtraso05"
        Me.txtModuloAtraso05.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso05.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso05.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso05.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso05.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso05.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso05.Value = "= Fields.ModuloAtraso5"
        Me.txtModuloAtraso06.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso06.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.233853340148926R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso06.Name = "txtModuloAtraso06"
        Me.txtModuloAtraso06.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso06.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso06.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso06.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso06.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso06.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso06.Value = "= Fields.ModuloAtraso6"
        Me.txtModuloAtraso07.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso07.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.881048202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso07.Name = "txtModuloAtraso07"
        Me.txtModuloAtraso07.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso07.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso07.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso07.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso07.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso07.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso07.Value = "= Fields.ModuloAtraso7"
        Me.txtModuloAtraso08.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso08.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.528243064880371R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso08.Name = "txtModuloAtraso08"
        Me.txtModuloAtraso08.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso08.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso08.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso08.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso08.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso08.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso08.Value = "= Fields.ModuloAtraso8"
        Me.txtModuloAtraso09.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso09.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.17543888092041R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso09.Name = "txtModuloAtraso09"
        Me.txtModuloAtraso09.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso09.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso09.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso09.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso09.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso09.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso09.Value = "= Fields.ModuloAtraso9"
        Me.txtModuloAtraso10.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.82263469696045R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso10.Name = "txtModuloAtraso10"
        Me.txtModuloAtraso10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso10.Value = "= Fields.ModuloAtraso10"
        Me.txtModuloAtraso11.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.469830513000488R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso11.Name = "txtModuloAtraso11"
        Me.txtModuloAtraso11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso11.Value = "= Fields.ModuloAtraso11"
        Me.txtModuloAtraso12.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.117025375366211R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso12.Name = "txtModuloAtraso12"
        Me.txtModuloAtraso12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso12.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso12.Value = "= Fields.ModuloAtraso12"
        Me.txtModuloAtraso13.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.76422119140625R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso13.Name = "txtModuloAtraso13"
        Me.txtModuloAtraso13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso13.Value = "= Fields.ModuloAtraso13"
        Me.txtModuloAtraso14.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.41141700744629R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso14.Name = "txtModuloAtraso14"
        Me.txtModuloAtraso14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso14.Value = "= Fields.ModuloAtraso14"
        Me.txtModuloAtraso15.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.058612823486328R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso15.Name = "txtModuloAtraso15"
        Me.txtModuloAtraso15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso15.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso15.Value = "= Fields.ModuloAtraso15"
        Me.txtModuloAtraso16.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.705808639526367R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtModuloAtraso16.Name = "txtModuloAtraso16"
        Me.txtModuloAtraso16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.49999937415122986R))
        Me.txtModuloAtraso16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso16.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso16.Value = "= Fields.ModuloAtraso16"
        Me.txtModuloAtraso17.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtModuloAtraso17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.353004455566406R), Telerik.Reporting.Drawing.Unit.Cm(0.00010052680590888485R))
        Me.txtModuloAtraso17.Name = "txtModuloAtraso17"
        Me.txtModuloAtraso17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6469946503639221R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992383480072R))
        Me.txtModuloAtraso17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtModuloAtraso17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtModuloAtraso17.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtModuloAtraso17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtModuloAtraso17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtModuloAtraso17.Value = "= Fields.ModuloAtraso17"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.7556248903274536R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4273316860198975R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4273316860198975R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.042817115783691R), Telerik.Reporting.Drawing.Unit.Cm(0.20000016689300537R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.905624866485596R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(1.1524999141693115R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.6497915387153625R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        Me.ObjectDataSource1.DataSource = GetType(P18.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.gfsModulosAluno
        Group1.GroupHeader = Me.ghsModulosAluno
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Nome"))
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ghsModulosAluno, Me.gfsModulosAluno, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioP18"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
