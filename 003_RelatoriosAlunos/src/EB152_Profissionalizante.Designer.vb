Namespace Relatorios.Alunos
Partial Class EB152_Profissionalizante
	Inherits Telerik.Reporting.Report
	Private Sub InitializeComponent()
		groupFooterSection = New Telerik.Reporting.GroupFooterSection()
		groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
		TextBox10 = New Telerik.Reporting.TextBox()
		txtDisc3 = New Telerik.Reporting.TextBox()
		txtDisc4 = New Telerik.Reporting.TextBox()
		txtDisc5 = New Telerik.Reporting.TextBox()
		txtDisc7 = New Telerik.Reporting.TextBox()
		txtDisc6 = New Telerik.Reporting.TextBox()
		txtDisc10 = New Telerik.Reporting.TextBox()
		txtDisc11 = New Telerik.Reporting.TextBox()
		txtDisc9 = New Telerik.Reporting.TextBox()
		txtDisc8 = New Telerik.Reporting.TextBox()
		txtDisc12 = New Telerik.Reporting.TextBox()
		txtDisc13 = New Telerik.Reporting.TextBox()
		txtNota3 = New Telerik.Reporting.TextBox()
		txtNota4 = New Telerik.Reporting.TextBox()
		txtNota5 = New Telerik.Reporting.TextBox()
		txtNota7 = New Telerik.Reporting.TextBox()
		txtNota6 = New Telerik.Reporting.TextBox()
		txtNota10 = New Telerik.Reporting.TextBox()
		txtNota11 = New Telerik.Reporting.TextBox()
		txtNota9 = New Telerik.Reporting.TextBox()
		txtNota8 = New Telerik.Reporting.TextBox()
		txtNota12 = New Telerik.Reporting.TextBox()
		txtNota21 = New Telerik.Reporting.TextBox()
		txtNota17 = New Telerik.Reporting.TextBox()
		txtNota18 = New Telerik.Reporting.TextBox()
		txtNota20 = New Telerik.Reporting.TextBox()
		txtNota19 = New Telerik.Reporting.TextBox()
		txtNota15 = New Telerik.Reporting.TextBox()
		txtNota16 = New Telerik.Reporting.TextBox()
		txtNota14 = New Telerik.Reporting.TextBox()
		txtNota13 = New Telerik.Reporting.TextBox()
		txtNota23 = New Telerik.Reporting.TextBox()
		txtNota22 = New Telerik.Reporting.TextBox()
		txtNota40 = New Telerik.Reporting.TextBox()
		txtNota39 = New Telerik.Reporting.TextBox()
		txtNota37 = New Telerik.Reporting.TextBox()
		txtNota38 = New Telerik.Reporting.TextBox()
		txtNota41 = New Telerik.Reporting.TextBox()
		txtNota32 = New Telerik.Reporting.TextBox()
		txtNota33 = New Telerik.Reporting.TextBox()
		txtNota35 = New Telerik.Reporting.TextBox()
		txtNota34 = New Telerik.Reporting.TextBox()
		txtNota36 = New Telerik.Reporting.TextBox()
		txtNota31 = New Telerik.Reporting.TextBox()
		txtNota27 = New Telerik.Reporting.TextBox()
		txtNota28 = New Telerik.Reporting.TextBox()
		txtNota30 = New Telerik.Reporting.TextBox()
		txtNota29 = New Telerik.Reporting.TextBox()
		txtNota25 = New Telerik.Reporting.TextBox()
		txtNota26 = New Telerik.Reporting.TextBox()
		txtNota24 = New Telerik.Reporting.TextBox()
		txtDisc14 = New Telerik.Reporting.TextBox()
		txtDisc15 = New Telerik.Reporting.TextBox()
		TextBox1 = New Telerik.Reporting.TextBox()
		pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
		txtTituloReport = New Telerik.Reporting.TextBox()
		txtNomeEscola = New Telerik.Reporting.TextBox()
		pbLogoCentral = New Telerik.Reporting.PictureBox()
		pbLogoDireita = New Telerik.Reporting.PictureBox()
		pbLogoEsquerda = New Telerik.Reporting.PictureBox()
		Shape2 = New Telerik.Reporting.Shape()
		Shape1 = New Telerik.Reporting.Shape()
		txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
		txtEscola = New Telerik.Reporting.TextBox()
		TextBox6 = New Telerik.Reporting.TextBox()
		TextBox14 = New Telerik.Reporting.TextBox()
		TextBox13 = New Telerik.Reporting.TextBox()
		txtTurma = New Telerik.Reporting.HtmlTextBox()
		detail = New Telerik.Reporting.DetailSection()
		TextBox195 = New Telerik.Reporting.TextBox()
		TextBox199 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ7 = New Telerik.Reporting.TextBox()
		TextBox152 = New Telerik.Reporting.TextBox()
		txtAbcensesFI7 = New Telerik.Reporting.TextBox()
		TextBox154 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ9 = New Telerik.Reporting.TextBox()
		txtAbcensesFI8 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ8 = New Telerik.Reporting.TextBox()
		txtAbcensesFI9 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ11 = New Telerik.Reporting.TextBox()
		txtAbcensesFI10 = New Telerik.Reporting.TextBox()
		TextBox161 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ10 = New Telerik.Reporting.TextBox()
		TextBox163 = New Telerik.Reporting.TextBox()
		TextBox164 = New Telerik.Reporting.TextBox()
		TextBox165 = New Telerik.Reporting.TextBox()
		txtAbcensesFI13 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ13 = New Telerik.Reporting.TextBox()
		TextBox169 = New Telerik.Reporting.TextBox()
		TextBox170 = New Telerik.Reporting.TextBox()
		txtAbcensesFI11 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ12 = New Telerik.Reporting.TextBox()
		txtAbcensesFI12 = New Telerik.Reporting.TextBox()
		txtAbcensesFI6 = New Telerik.Reporting.TextBox()
		TextBox175 = New Telerik.Reporting.TextBox()
		txtAbcensesFI3 = New Telerik.Reporting.TextBox()
		TextBox177 = New Telerik.Reporting.TextBox()
		txtAbcensesFI4 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ4 = New Telerik.Reporting.TextBox()
		txtAbcensesFI5 = New Telerik.Reporting.TextBox()
		TextBox181 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ5 = New Telerik.Reporting.TextBox()
		TextBox183 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ6 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ3 = New Telerik.Reporting.TextBox()
		TextBox186 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ2 = New Telerik.Reporting.TextBox()
		TextBox188 = New Telerik.Reporting.TextBox()
		txtAbcensesFI2 = New Telerik.Reporting.TextBox()
		txtAbcensesFJ1 = New Telerik.Reporting.TextBox()
		txtAbcensesFI1 = New Telerik.Reporting.TextBox()
		pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
		txtOrgaoGestao = New Telerik.Reporting.TextBox()
		txtTituloDocente = New Telerik.Reporting.TextBox()
		txtTituloSecretario = New Telerik.Reporting.TextBox()
		txtSecretario = New Telerik.Reporting.TextBox()
		txtDTNome = New Telerik.Reporting.TextBox()
		txtNomeOrgaoGestao = New Telerik.Reporting.TextBox()
		txtIDRelatorio = New Telerik.Reporting.TextBox()
		TextBox53 = New Telerik.Reporting.TextBox()
		TextBox100 = New Telerik.Reporting.TextBox()
		htmlLegenda = New Telerik.Reporting.HtmlTextBox()
		ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		Dim TextBox2 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'TextBox2
		'
		TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.20099639892578R), Telerik.Reporting.Drawing.Unit.Cm(0.02864525094628334R))
		TextBox2.Name = "TextBox2"
		TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4494006633758545R), Telerik.Reporting.Drawing.Unit.Cm(1.000101089477539R))
		TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
		TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		TextBox2.Style.BorderColor.Default = System.Drawing.Color.White
		TextBox2.Style.BorderColor.Right = System.Drawing.Color.Silver
		TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		TextBox2.Style.Color = System.Drawing.Color.Navy
		TextBox2.Style.Font.Bold = False
		TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		TextBox2.Value = "Averbamento"
		'
		'groupFooterSection
		'
		groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49386531114578247R)
		groupFooterSection.Name = "groupFooterSection"
		groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
		groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
		'
		'groupHeaderSection
		'
		groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0290478467941284R)
		groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {TextBox10, txtDisc3, txtDisc4, txtDisc5, txtDisc7, txtDisc6, txtDisc10, txtDisc11, txtDisc9, txtDisc8, txtDisc12, txtDisc13, txtNota3, txtNota4, txtNota5, txtNota7, txtNota6, txtNota10, txtNota11, txtNota9, txtNota8, txtNota12, txtNota21, txtNota17, txtNota18, txtNota20, txtNota19, txtNota15, txtNota16, txtNota14, txtNota13, txtNota23, txtNota22, txtNota40, txtNota39, txtNota37, txtNota38, txtNota41, txtNota32, txtNota33, txtNota35, txtNota34, txtNota36, txtNota31, txtNota27, txtNota28, txtNota30, txtNota29, txtNota25, txtNota26, txtNota24, TextBox2, txtDisc14, txtDisc15, TextBox1})
		groupHeaderSection.Name = "groupHeaderSection"
		groupHeaderSection.PrintOnEveryPage = True
		'
		'TextBox10
		'
		TextBox10.CanGrow = False
		TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.300299882888794R), Telerik.Reporting.Drawing.Unit.Cm(0.028847498819231987R))
		TextBox10.Name = "TextBox10"
		TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.39970064163208R), Telerik.Reporting.Drawing.Unit.Cm(0.9998986124992371R))
		TextBox10.Style.BackgroundColor = System.Drawing.Color.Silver
		TextBox10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		TextBox10.Style.BorderColor.Default = System.Drawing.Color.White
		TextBox10.Style.BorderColor.Right = System.Drawing.Color.White
		TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
		TextBox10.Style.Color = System.Drawing.Color.Navy
		TextBox10.Style.Font.Bold = False
		TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		TextBox10.Value = "NOME"
		'
		'txtDisc3
		'
		txtDisc3.CanGrow = False
		txtDisc3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.700200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.028847290202975273R))
		txtDisc3.Name = "txtDisc3"
		txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.250002145767212R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc3.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc3.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc3.Style.Color = System.Drawing.Color.Navy
		txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc3.Value = ""
		'
		'txtDisc4
		'
		txtDisc4.CanGrow = False
		txtDisc4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.950403213500977R), Telerik.Reporting.Drawing.Unit.Cm(0.028746837750077248R))
		txtDisc4.Name = "txtDisc4"
		txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.249598264694214R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc4.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc4.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc4.Style.Color = System.Drawing.Color.Navy
		txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc4.Value = ""
		'
		'txtDisc5
		'
		txtDisc5.CanGrow = False
		txtDisc5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200406074523926R), Telerik.Reporting.Drawing.Unit.Cm(0.028645655140280724R))
		txtDisc5.Name = "txtDisc5"
		txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299598455429077R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc5.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc5.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc5.Style.Color = System.Drawing.Color.Navy
		txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc5.Value = ""
		'
		'txtDisc7
		'
		txtDisc7.CanGrow = False
		txtDisc7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800200462341309R), Telerik.Reporting.Drawing.Unit.Cm(0.028645655140280724R))
		txtDisc7.Name = "txtDisc7"
		txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3485565185546875R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc7.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc7.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc7.Style.Color = System.Drawing.Color.Navy
		txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc7.Value = ""
		'
		'txtDisc6
		'
		txtDisc6.CanGrow = False
		txtDisc6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.501008033752441R), Telerik.Reporting.Drawing.Unit.Cm(0.028645655140280724R))
		txtDisc6.Name = "txtDisc6"
		txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.298992395401001R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc6.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc6.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc6.Style.Color = System.Drawing.Color.Navy
		txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc6.Value = ""
		'
		'txtDisc10
		'
		txtDisc10.CanGrow = False
		txtDisc10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.65374183654785R), Telerik.Reporting.Drawing.Unit.Cm(0.028645655140280724R))
		txtDisc10.Name = "txtDisc10"
		txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.246659517288208R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc10.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc10.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc10.Style.Color = System.Drawing.Color.Navy
		txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc10.Value = ""
		'
		'txtDisc11
		'
		txtDisc11.CanGrow = False
		txtDisc11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.903095245361328R), Telerik.Reporting.Drawing.Unit.Cm(0.028746837750077248R))
		txtDisc11.Name = "txtDisc11"
		txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2471017837524414R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc11.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc11.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc11.Style.Color = System.Drawing.Color.Navy
		txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc11.Value = ""
		'
		'txtDisc9
		'
		txtDisc9.CanGrow = False
		txtDisc9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.404783248901367R), Telerik.Reporting.Drawing.Unit.Cm(0.028746837750077248R))
		txtDisc9.Name = "txtDisc9"
		txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2454211711883545R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc9.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc9.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc9.Style.Color = System.Drawing.Color.Navy
		txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc9.Value = ""
		'
		'txtDisc8
		'
		txtDisc8.CanGrow = False
		txtDisc8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.148956298828125R), Telerik.Reporting.Drawing.Unit.Cm(0.028746837750077248R))
		txtDisc8.Name = "txtDisc8"
		txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.255627393722534R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtDisc8.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc8.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc8.Style.Color = System.Drawing.Color.Navy
		txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc8.Value = ""
		'
		'txtDisc12
		'
		txtDisc12.CanGrow = False
		txtDisc12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.151655197143555R), Telerik.Reporting.Drawing.Unit.Cm(0.028746888041496277R))
		txtDisc12.Name = "txtDisc12"
		txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2487456798553467R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc12.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc12.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc12.Style.Color = System.Drawing.Color.Navy
		txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc12.Value = ""
		'
		'txtDisc13
		'
		txtDisc13.CanGrow = False
		txtDisc13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(29.400999069213867R), Telerik.Reporting.Drawing.Unit.Cm(0.028746837750077248R))
		txtDisc13.Name = "txtDisc13"
		txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.249204397201538R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtDisc13.Style.BackgroundColor = System.Drawing.Color.Silver
		txtDisc13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtDisc13.Style.BorderColor.Default = System.Drawing.Color.White
		txtDisc13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
		txtDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtDisc13.Style.Color = System.Drawing.Color.Navy
		txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtDisc13.Value = ""
		'
		'txtNota3
		'
		txtNota3.CanGrow = False
		txtNota3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.700200080871582R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota3.Name = "txtNota3"
		txtNota3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota3.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota3.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota3.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota3.Style.Color = System.Drawing.Color.Navy
		txtNota3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota3.Value = "FJ"
		'
		'txtNota4
		'
		txtNota4.CanGrow = False
		txtNota4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.45040225982666R), Telerik.Reporting.Drawing.Unit.Cm(0.529047966003418R))
		txtNota4.Name = "txtNota4"
		txtNota4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495984435081482R), Telerik.Reporting.Drawing.Unit.Cm(0.49979814887046814R))
		txtNota4.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota4.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota4.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota4.Style.Color = System.Drawing.Color.Navy
		txtNota4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota4.Value = "FI"
		'
		'txtNota5
		'
		txtNota5.CanGrow = False
		txtNota5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota5.Name = "txtNota5"
		txtNota5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota5.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota5.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota5.Style.Color = System.Drawing.Color.Navy
		txtNota5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota5.Value = "CF"
		'
		'txtNota7
		'
		txtNota7.CanGrow = False
		txtNota7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700201034545898R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota7.Name = "txtNota7"
		txtNota7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota7.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota7.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota7.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota7.Style.Color = System.Drawing.Color.Navy
		txtNota7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota7.Value = "FI"
		'
		'txtNota6
		'
		txtNota6.CanGrow = False
		txtNota6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.95040225982666R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota6.Name = "txtNota6"
		txtNota6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495973706245422R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		txtNota6.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota6.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota6.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota6.Style.Color = System.Drawing.Color.Navy
		txtNota6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota6.Value = "FJ"
		'
		'txtNota10
		'
		txtNota10.CanGrow = False
		txtNota10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.950403213500977R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota10.Name = "txtNota10"
		txtNota10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997995018959045R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota10.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota10.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota10.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota10.Style.Color = System.Drawing.Color.Navy
		txtNota10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota10.Value = "FI"
		'
		'txtNota11
		'
		txtNota11.CanGrow = False
		txtNota11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.750402450561523R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota11.Name = "txtNota11"
		txtNota11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496020197868347R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota11.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota11.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota11.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota11.Style.Color = System.Drawing.Color.Navy
		txtNota11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota11.Value = "CF"
		'
		'txtNota9
		'
		txtNota9.CanGrow = False
		txtNota9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200201988220215R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota9.Name = "txtNota9"
		txtNota9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7500003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota9.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota9.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota9.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota9.Style.Color = System.Drawing.Color.Navy
		txtNota9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota9.Value = "FJ"
		'
		'txtNota8
		'
		txtNota8.CanGrow = False
		txtNota8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.45040512084961R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota8.Name = "txtNota8"
		txtNota8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7498000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota8.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota8.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota8.Style.Color = System.Drawing.Color.Navy
		txtNota8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota8.Value = "CF"
		'
		'txtNota12
		'
		txtNota12.CanGrow = False
		txtNota12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500205039978027R), Telerik.Reporting.Drawing.Unit.Cm(0.5288460850715637R))
		txtNota12.Name = "txtNota12"
		txtNota12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499982118606567R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		txtNota12.Style.BackgroundColor = System.Drawing.Color.Silver
		txtNota12.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		txtNota12.Style.BorderColor.Default = System.Drawing.Color.White
		txtNota12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		txtNota12.Style.Color = System.Drawing.Color.Navy
		txtNota12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
		txtNota12.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota12.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0R)
		txtNota12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		txtNota12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		txtNota12.Value = "FJ"
		'
		'txtNota21
		'
		txtNota21.CanGrow = False
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
	End Sub
End Class
End Namespace
