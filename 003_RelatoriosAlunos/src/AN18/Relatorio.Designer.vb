Namespace Relatorios.Alunos.AN18
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Relatorio))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.NomeEscola"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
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
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.632291555404663R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.651874542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(19.299999237060547R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7})
        Me.detail.Name = "detail"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(1.700000524520874R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999897003173828R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox3.Value = "{Fields.NomeChefeSA}, {Fields.ServicoAdmin} do(a) {Fields.NomeEscola}, certifica que:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.799999237060547R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4000004529953003R))
        Me.TextBox4.Value = "O(a) aluno(a) {Fields.NomeAluno}{Fields.NISS}, filho(a) de {Fields.NomePai} e de {Fields.NomeMae}, nascido(a) a {Fields.DataNascimento}, {Fields.Morada}:"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.999999523162842R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.978965759277344R), Telerik.Reporting.Drawing.Unit.Cm(5.0R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox5.Value = "{Fields.TextoMatricula}" & vbCrLf & vbCrLf & vbCrLf & vbCrLf & "{Fields.TextoFrequencia}" & vbCrLf & vbCrLf & vbCrLf & vbCrLf
        '
        'TextBox6
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.Obs", Telerik.Reporting.FilterOperator.Equal, "Standard"))
        FormattingRule1.Style.Visible = False
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox6.Value = "= Fields.Obs"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(15.19999885559082R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(3.4999988079071045R))
        Me.TextBox7.Value = resources.GetString("TextBox7.Value")
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(-2.102719331986691E-09R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "CERTIDÃO DE MATRÍCULA"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB005.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.900000095367432R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox164, Me.TextBox49, Me.txtMoradaEscola, Me.TextBox44, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.572084426879883R), Telerik.Reporting.Drawing.Unit.Cm(0.5999988913536072R))
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Value = "{Fields.ConcelhoEscola}, {Fields.DataCertidao}"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R), Telerik.Reporting.Drawing.Unit.Cm(2.800001859664917R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Value = " "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.3000013828277588R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.550000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.ServicoAdmin"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(1.7000011205673218R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.550000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.[Double]
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Value = " "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(2.1000008583068848R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.550000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox12.Style.Color = System.Drawing.Color.Gray
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "= Fields.NomeChefeSA"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:dd-MM-yyyy}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.984375R), Telerik.Reporting.Drawing.Unit.Cm(3.900000810623169R))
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
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.900000810623169R))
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
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.7306249141693115R), Telerik.Reporting.Drawing.Unit.Cm(2.947500705718994R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.586360931396484R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.947500705718994R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.700000524520874R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox44.Style.Color = System.Drawing.Color.Gray
        Me.TextBox44.Style.Font.Bold = False
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.IDRelatorio"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0908331871032715R), Telerik.Reporting.Drawing.Unit.Cm(3.900000810623169R))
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
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.319375038146973R), Telerik.Reporting.Drawing.Unit.Cm(2.947500705718994R))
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
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.408958435058594R), Telerik.Reporting.Drawing.Unit.Cm(3.450209140777588R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.572085380554199R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioEB005"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
End Class
End Namespace
