Partial Class P28
    Inherits Telerik.Reporting.Report

''' <summary>
''' Required method for telerik Reporting designer support - do not modify
''' the contents of this method with the code editor.
''' </summary>
Private Sub InitializeComponent()
    Dim group1 As New Telerik.Reporting.Group()
    Dim styleRule1 As New Telerik.Reporting.Drawing.StyleRule()
    Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
    Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
    Me.Panel1 = New Telerik.Reporting.Panel()
    Me.TextBox7 = New Telerik.Reporting.TextBox()
    Me.TextBox8 = New Telerik.Reporting.TextBox()
    Me.TextBox9 = New Telerik.Reporting.TextBox()
    Me.TextBox10 = New Telerik.Reporting.TextBox()
    Me.TextBox11 = New Telerik.Reporting.TextBox()
    Me.TextBox12 = New Telerik.Reporting.TextBox()
    Me.TextBox13 = New Telerik.Reporting.TextBox()
    Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
    Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
    Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
    Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
    Me.txtNomeEscola = New Telerik.Reporting.TextBox()
    Me.Shape1 = New Telerik.Reporting.Shape()
    Me.Shape2 = New Telerik.Reporting.Shape()
    Me.TextBox3 = New Telerik.Reporting.TextBox()
    Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
    Me.txtNomeTurma = New Telerik.Reporting.TextBox()
    Me.TextBox5 = New Telerik.Reporting.TextBox()
    Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
    Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
    Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
    Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
    Me.detail = New Telerik.Reporting.DetailSection()
    Me.TextBox14 = New Telerik.Reporting.TextBox()
    Me.TextBox15 = New Telerik.Reporting.TextBox()
    Me.TextBox16 = New Telerik.Reporting.TextBox()
    Me.TextBox17 = New Telerik.Reporting.TextBox()
    Me.TextBox18 = New Telerik.Reporting.TextBox()
    Me.TextBox19 = New Telerik.Reporting.TextBox()
    Me.TextBox20 = New Telerik.Reporting.TextBox()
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
    '
    'groupFooterSection
    '
    Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
    Me.groupFooterSection.Name = "groupFooterSection"
    '
    'groupHeaderSection
    '
    Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8997999429702759R)
    Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13})
    Me.groupHeaderSection.Name = "groupHeaderSection"
    '
    'Panel1
    '
    Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7})
    Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99625587463379R), Telerik.Reporting.Drawing.Unit.Cm(0.5263583660125732R))
    Me.Panel1.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
    Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
    Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
    '
    'TextBox7
    '
    Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R))
    Me.TextBox7.Name = "TextBox7"
    Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99615478515625R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
    Me.TextBox7.Style.Color = System.Drawing.Color.Navy
    Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox7.Value = "= Fields.Disciplina"
    '
    'TextBox8
    '
    Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox8.Name = "TextBox8"
    Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox8.Style.Color = System.Drawing.Color.Navy
    Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox8.Value = "DATA"
    '
    'TextBox9
    '
    Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox9.Name = "TextBox9"
    Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox9.Style.Color = System.Drawing.Color.Navy
    Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox9.Value = "MÓD"
    '
    'TextBox10
    '
    Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox10.Name = "TextBox10"
    Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox10.Style.Color = System.Drawing.Color.Navy
    Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox10.Value = "SUM"
    '
    'TextBox11
    '
    Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox11.Name = "TextBox11"
    Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.300000548362732R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox11.Style.Color = System.Drawing.Color.Navy
    Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox11.Value = "TEMPO"
    '
    'TextBox12
    '
    Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox12.Name = "TextBox12"
    Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.749999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox12.Style.Color = System.Drawing.Color.Navy
    Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox12.Value = "SUMÁRIO"
    '
    'TextBox13
    '
    Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.246155738830566R), Telerik.Reporting.Drawing.Unit.Cm(1.200000286102295R))
    Me.TextBox13.Name = "TextBox13"
    Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.75R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox13.Style.Color = System.Drawing.Color.Navy
    Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox13.Value = "FALTAS"
    '
    'pageHeaderSection1
    '
    Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R)
    Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeCursoAnoInicioFim, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.TextBox3, Me.txtAnoLetivo, Me.txtNomeTurma, Me.TextBox5, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoMinTrabalho})
    Me.pageHeaderSection1.Name = "pageHeaderSection1"
    '
    'txtNomeCursoAnoInicioFim
    '
    Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208387374878R))
    Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
    Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
    Me.txtNomeCursoAnoInicioFim.Style.Color = System.Drawing.Color.Navy
    Me.txtNomeCursoAnoInicioFim.Style.Font.Bold = False
    Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtNomeCursoAnoInicioFim.Value = ""
    '
    'pbLogoDireita
    '
    Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.pbLogoDireita.Name = "pbLogoDireita"
    Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
    Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'pbLogoEsquerda
    '
    Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
    Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
    Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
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
    Me.txtNomeEscola.Value = ""
    '
    'Shape1
    '
    Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.1516666412353516R))
    Me.Shape1.Name = "Shape1"
    Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
    Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
    Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
    Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
    Me.Shape1.Style.Color = System.Drawing.Color.Green
    Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
    '
    'Shape2
    '
    Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.2839581966400146R))
    Me.Shape2.Name = "Shape2"
    Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
    Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
    Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
    Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
    Me.Shape2.Style.Color = System.Drawing.Color.Navy
    Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
    '
    'TextBox3
    '
    Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.19605827331543R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
    Me.TextBox3.Style.Color = System.Drawing.Color.Gray
    Me.TextBox3.Style.Font.Bold = True
    Me.TextBox3.Style.Font.Name = "Tahoma"
    Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
    Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox3.TextWrap = True
    Me.TextBox3.Value = "Registo de Sumários Por Disciplina"
    '
    'txtAnoLetivo
    '
    Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
    Me.txtAnoLetivo.Name = "txtAnoLetivo"
    Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
    Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtAnoLetivo.Value = ""
    '
    'txtNomeTurma
    '
    Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.89645767211914R), Telerik.Reporting.Drawing.Unit.Cm(3.799999713897705R))
    Me.txtNomeTurma.Name = "txtNomeTurma"
    Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099796772003174R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
    Me.txtNomeTurma.Style.Color = System.Drawing.Color.Navy
    Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtNomeTurma.Value = ""
    '
    'TextBox5
    '
    Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.596258163452148R), Telerik.Reporting.Drawing.Unit.Cm(3.799999713897705R))
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932R), Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R))
    Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
    Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox5.Value = "Turma:"
    '
    'pbLogoMinEducacao
    '
    Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.524999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
    Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
    Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
    Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'pbLogoSoMinTrabalho
    '
    Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
    Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
    Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
    Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'pbLogoSoMinEducacao
    '
    Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
    Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
    Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
    Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'pbLogoMinTrabalho
    '
    Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.847291469573975R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
    Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
    Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
    Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'detail
    '
    Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.9037602543830872R)
    Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20})
    Me.detail.Name = "detail"
    Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
    Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    Me.detail.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    '
    'TextBox14
    '
    Me.TextBox14.Format = "{0:d}"
    Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox14.Name = "TextBox14"
    Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox14.Style.Color = System.Drawing.Color.Black
    Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox14.Value = "= Fields.Data"
    '
    'TextBox15
    '
    Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox15.Name = "TextBox15"
    Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox15.Style.Color = System.Drawing.Color.Black
    Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox15.Value = "= Fields.NumModulo"
    '
    'TextBox16
    '
    Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8899999856948853R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox16.Style.Color = System.Drawing.Color.Black
    Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox16.Value = "= Fields.NumSumario"
    '
    'TextBox17
    '
    Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox17.Name = "TextBox17"
    Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.300000548362732R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox17.Style.Color = System.Drawing.Color.Black
    Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox17.Value = "= Fields.Tempo"
    '
    'TextBox18
    '
    Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.3000006675720215R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox18.Name = "TextBox18"
    Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.749999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox18.Style.Color = System.Drawing.Color.Black
    Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
    Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox18.Value = "= Fields.TextoSumario"
    '
    'TextBox19
    '
    Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.246155738830566R), Telerik.Reporting.Drawing.Unit.Cm(0.27999985218048096R))
    Me.TextBox19.Name = "TextBox19"
    Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7535433769226074R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox19.Style.Color = System.Drawing.Color.Black
    Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox19.Value = "= Fields.FaltasAlunos"
    '
    'TextBox20
    '
    Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.3799998760223389R))
    Me.TextBox20.Name = "TextBox20"
    Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.749999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
    Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
    Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
    Me.TextBox20.Style.Color = System.Drawing.Color.Gray
    Me.TextBox20.Style.Font.Bold = True
    Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
    Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
    Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox20.Value = "= Fields.Docente"
    '
    'pageFooterSection1
    '
    Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5968761444091797R)
    Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
    Me.pageFooterSection1.Name = "pageFooterSection1"
    Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
    Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
    '
    'TextBox78
    '
    Me.TextBox78.Format = "{0:t}"
    Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.794375479221344R))
    Me.TextBox78.Name = "TextBox78"
    Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.396155834197998R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.TextBox78.Style.Font.Name = "Tahoma"
    Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox78.Value = "= Now()"
    '
    'TextBox79
    '
    Me.TextBox79.Format = "{0:d}"
    Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.23875048756599426R))
    Me.TextBox79.Name = "TextBox79"
    Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.396155834197998R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.TextBox79.Style.Font.Name = "Tahoma"
    Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
    Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox79.Value = "= Now()"
    '
    'TextBox80
    '
    Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.142817497253418R), Telerik.Reporting.Drawing.Unit.Cm(0.23875103890895844R))
    Me.TextBox80.Name = "TextBox80"
    Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.TextBox80.Style.Font.Name = "Tahoma"
    Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.TextBox80.Value = "Impresso em:"
    '
    'pbLogoRodape
    '
    Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.984999656677246R), Telerik.Reporting.Drawing.Unit.Cm(0.24437622725963593R))
    Me.pbLogoRodape.Name = "pbLogoRodape"
    Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
    Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
    '
    'txtEscolaLicenciada
    '
    Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R), Telerik.Reporting.Drawing.Unit.Cm(1.1968761682510376R))
    Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
    Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
    Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtEscolaLicenciada.Value = ""
    '
    'txtEmpresa
    '
    Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R), Telerik.Reporting.Drawing.Unit.Cm(0.6941678524017334R))
    Me.txtEmpresa.Name = "txtEmpresa"
    Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtEmpresa.Style.Font.Name = "Tahoma"
    Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
    Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtEmpresa.Value = ""
    '
    'txtNomeMod
    '
    Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.21166665852069855R), Telerik.Reporting.Drawing.Unit.Cm(0.24437622725963593R))
    Me.txtNomeMod.Name = "txtNomeMod"
    Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
    Me.txtNomeMod.Style.Font.Name = "Tahoma"
    Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
    Me.txtNomeMod.Value = ""
    '
    'ObjectDataSource1
    '
    Me.ObjectDataSource1.DataSource = GetType(Relatorios.Profissional.P28.Formula)
    Me.ObjectDataSource1.Name = "ObjectDataSource1"
    '
    'P28
    '
    Me.DataSource = Me.ObjectDataSource1
    group1.GroupFooter = Me.groupFooterSection
    group1.GroupHeader = Me.groupHeaderSection
    group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Disciplina"))
    group1.Name = "group"
    group1.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Disciplina", Telerik.Reporting.SortDirection.Asc))
    group1.Sortings.Add(New Telerik.Reporting.Sorting("= Fields.Data", Telerik.Reporting.SortDirection.Asc))
    Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
    Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
    Me.Name = "P28"
    Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
    Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
    styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
    styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
    Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
    Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.99970054626465R)
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
End Class
