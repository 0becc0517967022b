Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Class EAET
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As FormattingRule = New FormattingRule()
        Dim Group1 As Group = New Group()
        Dim Shape3 As Shape
        Dim StyleRule1 As StyleRule = New StyleRule()
        Me.groupFooterSection = New GroupFooterSection()
        Me.groupHeaderSection = New GroupHeaderSection()
        Me.TextBox12 = New TextBox()
        Me.TextBox5 = New TextBox()
        Me.pageHeaderSection1 = New PageHeaderSection()
        Me.txtNomeEscola = New TextBox()
        Me.pbLogoCentral = New PictureBox()
        Me.Shape2 = New Shape()
        Me.Shape1 = New Shape()
        Me.pbLogoEsquerda = New PictureBox()
        Me.pbLogoDireita = New PictureBox()
        Me.DoGrauParaOGrau = New TextBox()
        Me.data = New TextBox()
        Me.hora = New TextBox()
        Me.sala = New TextBox()
        Me.detail = New DetailSection()
        Me.TextBox21 = New TextBox()
        Me.TextBox20 = New TextBox()
        Me.pageFooterSection1 = New PageFooterSection()
        Me.txtFaxEscola = New TextBox()
        Me.txtTelfEscola = New TextBox()
        Me.txtEmailEscola = New TextBox()
        Me.txtIDRelatorio = New TextBox()
        Me.txtMoradaEscola = New TextBox()
        Me.TextBox66 = New TextBox()
        Me.TextBox164 = New TextBox()
        Me.ReportFooterSection1 = New ReportFooterSection()
        Me.TextBox22 = New TextBox()
        Me.TextBox4 = New TextBox()
        Me.TextBox6 = New TextBox()
        Me.TextBox7 = New TextBox()
        Me.TextBox8 = New TextBox()
        Me.TextBox13 = New TextBox()
        Me.TextBox14 = New TextBox()
        Me.TextBox15 = New TextBox()
        Me.TextBox17 = New TextBox()
        Me.TextBox18 = New TextBox()
        Me.TextBox19 = New TextBox()
        Me.TextBox23 = New TextBox()
        Me.ObjectDataSource1 = New ObjectDataSource()
        Me.TextBox1 = New TextBox()
        Me.TextBox3 = New TextBox()
        Me.TextBox16 = New TextBox()
        Me.TextBox24 = New TextBox()
        Me.TextBox25 = New TextBox()
        Dim TextBox2 As TextBox = New TextBox()
        Shape3 = New Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox2
        '
        TextBox2.Anchoring = AnchoringStyles.Right
        TextBox2.Location = New PointU(Unit.Cm(2.700200319290161R), Unit.Cm(3.0R))
        TextBox2.Name = "TextBox2"
        TextBox2.Size = New SizeU(Unit.Cm(16.29979705810547R), Unit.Cm(0.5487504005432129R))
        TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        TextBox2.Style.Color = System.Drawing.Color.White
        TextBox2.Style.Font.Bold = True
        TextBox2.Style.Font.Size = Unit.Point(9.0R)
        TextBox2.Style.Padding.Left = Unit.Point(0.0R)
        TextBox2.Style.Padding.Right = Unit.Point(15.0R)
        TextBox2.Style.TextAlign = HorizontalAlign.Right
        TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        TextBox2.Value = "Exame para transição de grau - Pauta de chamada"
        '
        'Shape3
        '
        Shape3.Anchoring = AnchoringStyles.Left Or AnchoringStyles.Right
        Shape3.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(0.10000074654817581R))
        Shape3.Name = "Shape3"
        Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape3.Size = New SizeU(Unit.Cm(18.99989891052246R), Unit.Cm(0.19292426109313965R))
        Shape3.Stretch = True
        Shape3.Style.LineColor = System.Drawing.Color.Silver
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Unit.Cm(0.3001997470855713R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Unit.Cm(0.7000003457069397R)
        Me.groupHeaderSection.Items.AddRange(New ReportItemBase() {Me.TextBox12, Me.TextBox5})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox12
        '
        Me.TextBox12.Location = New PointU(Unit.Cm(1.9001998901367188R), Unit.Cm(0.0R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New SizeU(Unit.Cm(17.09834098815918R), Unit.Cm(0.7000003457069397R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox12.Value = "NOME"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(1.8899999856948853R), Unit.Cm(0.699999988079071R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.Value = "Nº. PROC."
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(5.099599361419678R)
        Me.pageHeaderSection1.Items.AddRange(New ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, TextBox2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.DoGrauParaOGrau, Me.data, Me.hora, Me.sala, Me.TextBox1, Me.TextBox3, Me.TextBox16, Me.TextBox24, Me.TextBox25})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New SizeU(Unit.Cm(18.999799728393555R), Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New PointU(Unit.Cm(8.59999942779541R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New SizeU(Unit.Cm(1.7400000095367432R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = ImageSizeMode.ScaleProportional
        '
        'Shape2
        '
        Me.Shape2.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(2.5677082538604736R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Unit.Point(1.5R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New PointU(Unit.Cm(0.40000006556510925R), Unit.Cm(0.39999979734420776R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New PointU(Unit.Cm(14.789999961853027R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = ImageSizeMode.ScaleProportional
        '
        'DoGrauParaOGrau
        '
        Me.DoGrauParaOGrau.Location = New PointU(Unit.Cm(1.9001996517181396R), Unit.Cm(3.700000047683716R))
        Me.DoGrauParaOGrau.Name = "DoGrauParaOGrau"
        Me.DoGrauParaOGrau.Size = New SizeU(Unit.Cm(17.098342895507812R), Unit.Cm(0.4999997317790985R))
        Me.DoGrauParaOGrau.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.DoGrauParaOGrau.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.DoGrauParaOGrau.Style.BorderStyle.Default = BorderType.Solid
        Me.DoGrauParaOGrau.Style.Color = System.Drawing.Color.Navy
        Me.DoGrauParaOGrau.Style.Font.Bold = False
        Me.DoGrauParaOGrau.Style.Font.Size = Unit.Point(9.0R)
        Me.DoGrauParaOGrau.Style.TextAlign = HorizontalAlign.Left
        Me.DoGrauParaOGrau.Style.VerticalAlign = VerticalAlign.Middle
        Me.DoGrauParaOGrau.Value = ""
        '
        'data
        '
        Me.data.Location = New PointU(Unit.Cm(1.9002002477645874R), Unit.Cm(4.40000057220459R))
        Me.data.Name = "data"
        Me.data.Size = New SizeU(Unit.Cm(3.799999475479126R), Unit.Cm(0.4999997317790985R))
        Me.data.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.data.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.data.Style.BorderStyle.Default = BorderType.Solid
        Me.data.Style.Color = System.Drawing.Color.Navy
        Me.data.Style.Font.Bold = False
        Me.data.Style.Font.Size = Unit.Point(9.0R)
        Me.data.Style.TextAlign = HorizontalAlign.Left
        Me.data.Style.VerticalAlign = VerticalAlign.Middle
        Me.data.Value = ""
        '
        'hora
        '
        Me.hora.Location = New PointU(Unit.Cm(7.690098762512207R), Unit.Cm(4.40000057220459R))
        Me.hora.Name = "hora"
        Me.hora.Size = New SizeU(Unit.Cm(2.2999980449676514R), Unit.Cm(0.4999997317790985R))
        Me.hora.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.hora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.hora.Style.BorderStyle.Default = BorderType.Solid
        Me.hora.Style.Color = System.Drawing.Color.Navy
        Me.hora.Style.Font.Bold = False
        Me.hora.Style.Font.Size = Unit.Point(9.0R)
        Me.hora.Style.TextAlign = HorizontalAlign.Left
        Me.hora.Style.VerticalAlign = VerticalAlign.Middle
        Me.hora.Value = ""
        '
        'sala
        '
        Me.sala.Location = New PointU(Unit.Cm(11.990097999572754R), Unit.Cm(4.40000057220459R))
        Me.sala.Name = "sala"
        Me.sala.Size = New SizeU(Unit.Cm(7.008443355560303R), Unit.Cm(0.4999997317790985R))
        Me.sala.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.sala.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.sala.Style.BorderStyle.Default = BorderType.Solid
        Me.sala.Style.Color = System.Drawing.Color.Navy
        Me.sala.Style.Font.Bold = False
        Me.sala.Style.Font.Size = Unit.Point(9.0R)
        Me.sala.Style.TextAlign = HorizontalAlign.Left
        Me.sala.Style.VerticalAlign = VerticalAlign.Middle
        Me.sala.Value = ""
        '
        'detail
        '
        Me.detail.Height = Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New ReportItemBase() {Me.TextBox21, Me.TextBox20})
        Me.detail.Name = "detail"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = False
        Me.TextBox21.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.0R))
        Me.TextBox21.Multiline = False
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(1.9000000953674316R), Unit.Cm(0.5R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox21.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox21.Style.BorderStyle.Top = BorderType.Dotted
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.NumProcesso"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        FormattingRule1.Filters.Add(New Filter("= RowNumber()%2", FilterOperator.Equal, "0"))
        FormattingRule1.StopIfTrue = True
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox20.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule1})
        Me.TextBox20.Location = New PointU(Unit.Cm(1.9001998901367188R), Unit.Cm(0.0R))
        Me.TextBox20.Multiline = False
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(17.06999969482422R), Unit.Cm(0.5R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox20.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox20.Style.BorderStyle.Top = BorderType.Dotted
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.Value = "= Fields.Nome"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(1.700000524520874R)
        Me.pageFooterSection1.Items.AddRange(New ReportItemBase() {Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Shape3, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Location = New PointU(Unit.Cm(15.999998092651367R), Unit.Cm(0.7672157287597656R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New SizeU(Unit.Cm(2.9985430240631104R), Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Location = New PointU(Unit.Cm(15.999998092651367R), Unit.Cm(0.36701470613479614R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New PointU(Unit.Cm(8.900400161743164R), Unit.Cm(1.1674163341522217R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New SizeU(Unit.Cm(10.09814167022705R), Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(0.36701470613479614R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.4000002145767212R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = AnchoringStyles.Left Or AnchoringStyles.Right
        Me.txtMoradaEscola.Location = New PointU(Unit.Cm(3.000200033187866R), Unit.Cm(0.36701470613479614R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New SizeU(Unit.Cm(12.999597549438477R), Unit.Cm(0.8002018332481384R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New PointU(Unit.Cm(0.0R), Unit.Cm(1.1674163341522217R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New SizeU(Unit.Cm(2.4810495376586914R), Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New PointU(Unit.Cm(2.4812498092651367R), Unit.Cm(1.1674163341522217R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New SizeU(Unit.Cm(4.71875R), Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Unit.Cm(3.9002013206481934R)
        Me.ReportFooterSection1.Items.AddRange(New ReportItemBase() {Me.TextBox22, Me.TextBox4, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox23})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderStyle.Bottom = BorderType.Dotted
        '
        'TextBox22
        '
        Me.TextBox22.Location = New PointU(Unit.Cm(1.9001998901367188R), Unit.Cm(0.0R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(6.099599838256836R), Unit.Cm(0.4000002145767212R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Gray
        Me.TextBox22.Style.Font.Bold = True
        Me.TextBox22.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.Value = "Total Alunos - {Count(Fields.Nome)}"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New PointU(Unit.Cm(7.09999942779541R), Unit.Cm(0.8002004027366638R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.Value = "O Júri"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New PointU(Unit.Cm(7.09999942779541R), Unit.Cm(1.400200366973877R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox6.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New PointU(Unit.Cm(7.09999942779541R), Unit.Cm(2.0002002716064453R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox7.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox7.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New PointU(Unit.Cm(7.09999942779541R), Unit.Cm(2.6002001762390137R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox8.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox8.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New PointU(Unit.Cm(1.3001991510391235R), Unit.Cm(0.8002004027366638R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.Value = "Observações"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New PointU(Unit.Cm(13.0R), Unit.Cm(2.5993669033050537R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox14.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New PointU(Unit.Cm(13.0R), Unit.Cm(1.9908252954483032R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox15.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(Unit.Cm(13.0R), Unit.Cm(0.8002004027366638R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.Value = "Visto"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New PointU(Unit.Cm(12.982708930969238R), Unit.Cm(3.2002007961273193R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox18.Style.BorderStyle.Bottom = BorderType.Dotted
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.Value = "Data: "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Cm(1.3001995086669922R), Unit.Cm(1.200400471687317R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(2.3998007774353027R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox19.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.Value = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New PointU(Unit.Cm(7.09999942779541R), Unit.Cm(3.2002007961273193R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(5.299999237060547R), Unit.Cm(0.40000033378601074R))
        Me.TextBox23.Style.BorderStyle.Bottom = BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Default = Unit.Point(0.5R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EAET.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'TextBox1
        '
        Me.TextBox1.Anchoring = AnchoringStyles.Right
        Me.TextBox1.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(3.000000476837158R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(2.699899911880493R), Unit.Cm(0.5487504005432129R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox1.Style.LineColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Padding.Left = Unit.Point(15.0R)
        Me.TextBox1.Style.Padding.Right = Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(3.700000047683716R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(1.8898991346359253R), Unit.Cm(0.4999997317790985R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.Value = "Disciplina"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(Unit.Cm(0.01010085828602314R), Unit.Cm(4.40000057220459R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(1.8898991346359253R), Unit.Cm(0.4999997317790985R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.Value = "Data"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New PointU(Unit.Cm(5.799999713897705R), Unit.Cm(4.40000057220459R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(1.8898991346359253R), Unit.Cm(0.4999997317790985R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = False
        Me.TextBox24.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.Value = "Hora"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New PointU(Unit.Cm(10.100000381469727R), Unit.Cm(4.40000057220459R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(1.8898991346359253R), Unit.Cm(0.4999997317790985R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.Value = "Sala"
        '
        'EAET
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.GroupKeepTogether = GroupKeepTogether.FirstDetail
        Group1.Name = "group"
        Me.Groups.AddRange(New Group() {Group1})
        Me.Items.AddRange(New ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "ETM"
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(0.0R), Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New ISelector() {New TypeSelector(GetType(TextItemBase)), New TypeSelector(GetType(HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1})
        Me.Width = Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents DoGrauParaOGrau As Telerik.Reporting.TextBox
    Private WithEvents data As Telerik.Reporting.TextBox
    Private WithEvents hora As Telerik.Reporting.TextBox
    Private WithEvents sala As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As TextBox
    Private WithEvents TextBox16 As TextBox
    Private WithEvents TextBox24 As TextBox
    Private WithEvents TextBox25 As TextBox
End Class
End Namespace
