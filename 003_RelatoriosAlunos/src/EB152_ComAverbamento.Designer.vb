Namespace Relatorios.Alunos
Partial Class [EB152_ComAverbamento]
	Inherits Telerik.Reporting.Report

	''' <summary>
	''' Required method for telerik Reporting designer support
	''' - do not modify using the code editor.
	''' </summary>
	Private Sub InitializeComponent()
		Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
		Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
		Me.TextBox10 = New Telerik.Reporting.TextBox()
		Me.TextBox11 = New Telerik.Reporting.TextBox()
		Me.txtDisc3 = New Telerik.Reporting.TextBox()
		Me.txtDisc4 = New Telerik.Reporting.TextBox()
		Me.txtDisc5 = New Telerik.Reporting.TextBox()
		Me.txtDisc7 = New Telerik.Reporting.TextBox()
		Me.txtDisc6 = New Telerik.Reporting.TextBox()
		Me.txtDisc10 = New Telerik.Reporting.TextBox()
		Me.txtDisc11 = New Telerik.Reporting.TextBox()
		Me.txtDisc9 = New Telerik.Reporting.TextBox()
		Me.txtDisc8 = New Telerik.Reporting.TextBox()
		Me.txtDisc12 = New Telerik.Reporting.TextBox()
		Me.txtDisc21 = New Telerik.Reporting.TextBox()
		Me.txtDisc17 = New Telerik.Reporting.TextBox()
		Me.txtDisc18 = New Telerik.Reporting.TextBox()
		Me.txtDisc20 = New Telerik.Reporting.TextBox()
		Me.txtDisc19 = New Telerik.Reporting.TextBox()
		Me.txtDisc15 = New Telerik.Reporting.TextBox()
		Me.txtDisc16 = New Telerik.Reporting.TextBox()
		Me.txtDisc14 = New Telerik.Reporting.TextBox()
		Me.txtDisc13 = New Telerik.Reporting.TextBox()
		Me.txtDisc32 = New Telerik.Reporting.TextBox()
		Me.txtDisc33 = New Telerik.Reporting.TextBox()
		Me.txtDisc35 = New Telerik.Reporting.TextBox()
		Me.txtDisc34 = New Telerik.Reporting.TextBox()
		Me.txtDisc38 = New Telerik.Reporting.TextBox()
		Me.txtDisc39 = New Telerik.Reporting.TextBox()
		Me.txtDisc37 = New Telerik.Reporting.TextBox()
		Me.txtDisc36 = New Telerik.Reporting.TextBox()
		Me.txtDisc40 = New Telerik.Reporting.TextBox()
		Me.txtDisc31 = New Telerik.Reporting.TextBox()
		Me.txtDisc27 = New Telerik.Reporting.TextBox()
		Me.txtDisc28 = New Telerik.Reporting.TextBox()
		Me.txtDisc30 = New Telerik.Reporting.TextBox()
		Me.txtDisc29 = New Telerik.Reporting.TextBox()
		Me.txtDisc25 = New Telerik.Reporting.TextBox()
		Me.txtDisc26 = New Telerik.Reporting.TextBox()
		Me.txtDisc24 = New Telerik.Reporting.TextBox()
		Me.txtDisc23 = New Telerik.Reporting.TextBox()
		Me.txtDisc22 = New Telerik.Reporting.TextBox()
		Me.txtDisc42 = New Telerik.Reporting.TextBox()
		Me.txtDisc41 = New Telerik.Reporting.TextBox()
		Me.txtMod22 = New Telerik.Reporting.TextBox()
		Me.txtMod23 = New Telerik.Reporting.TextBox()
		Me.txtMod24 = New Telerik.Reporting.TextBox()
		Me.txtMod26 = New Telerik.Reporting.TextBox()
		Me.txtMod25 = New Telerik.Reporting.TextBox()
		Me.txtMod29 = New Telerik.Reporting.TextBox()
		Me.txtMod30 = New Telerik.Reporting.TextBox()
		Me.txtMod28 = New Telerik.Reporting.TextBox()
		Me.txtMod27 = New Telerik.Reporting.TextBox()
		Me.txtMod31 = New Telerik.Reporting.TextBox()
		Me.txtMod36 = New Telerik.Reporting.TextBox()
		Me.txtMod34 = New Telerik.Reporting.TextBox()
		Me.txtMod35 = New Telerik.Reporting.TextBox()
		Me.txtMod33 = New Telerik.Reporting.TextBox()
		Me.txtMod32 = New Telerik.Reporting.TextBox()
		Me.txtMod13 = New Telerik.Reporting.TextBox()
		Me.txtMod14 = New Telerik.Reporting.TextBox()
		Me.txtMod16 = New Telerik.Reporting.TextBox()
		Me.txtMod15 = New Telerik.Reporting.TextBox()
		Me.txtMod19 = New Telerik.Reporting.TextBox()
		Me.txtMod20 = New Telerik.Reporting.TextBox()
		Me.txtMod18 = New Telerik.Reporting.TextBox()
		Me.txtMod17 = New Telerik.Reporting.TextBox()
		Me.txtMod21 = New Telerik.Reporting.TextBox()
		Me.txtMod12 = New Telerik.Reporting.TextBox()
		Me.txtMod8 = New Telerik.Reporting.TextBox()
		Me.txtMod9 = New Telerik.Reporting.TextBox()
		Me.txtMod11 = New Telerik.Reporting.TextBox()
		Me.txtMod10 = New Telerik.Reporting.TextBox()
		Me.txtMod6 = New Telerik.Reporting.TextBox()
		Me.txtMod7 = New Telerik.Reporting.TextBox()
		Me.txtMod5 = New Telerik.Reporting.TextBox()
		Me.txtMod4 = New Telerik.Reporting.TextBox()
		Me.txtMod3 = New Telerik.Reporting.TextBox()
		Me.txtMod41 = New Telerik.Reporting.TextBox()
		Me.txtMod42 = New Telerik.Reporting.TextBox()
		Me.txtMod40 = New Telerik.Reporting.TextBox()
		Me.txtMod37 = New Telerik.Reporting.TextBox()
		Me.txtMod39 = New Telerik.Reporting.TextBox()
		Me.txtMod38 = New Telerik.Reporting.TextBox()
		Me.txtNota3 = New Telerik.Reporting.TextBox()
		Me.txtNota4 = New Telerik.Reporting.TextBox()
		Me.txtNota5 = New Telerik.Reporting.TextBox()
		Me.txtNota7 = New Telerik.Reporting.TextBox()
		Me.txtNota6 = New Telerik.Reporting.TextBox()
		Me.txtNota10 = New Telerik.Reporting.TextBox()
		Me.txtNota11 = New Telerik.Reporting.TextBox()
		Me.txtNota9 = New Telerik.Reporting.TextBox()
		Me.txtNota8 = New Telerik.Reporting.TextBox()
		Me.txtNota12 = New Telerik.Reporting.TextBox()
		Me.txtNota21 = New Telerik.Reporting.TextBox()
		Me.txtNota17 = New Telerik.Reporting.TextBox()
		Me.txtNota18 = New Telerik.Reporting.TextBox()
		Me.txtNota20 = New Telerik.Reporting.TextBox()
		Me.txtNota19 = New Telerik.Reporting.TextBox()
		Me.txtNota15 = New Telerik.Reporting.TextBox()
		Me.txtNota16 = New Telerik.Reporting.TextBox()
		Me.txtNota14 = New Telerik.Reporting.TextBox()
		Me.txtNota13 = New Telerik.Reporting.TextBox()
		Me.txtNota23 = New Telerik.Reporting.TextBox()
		Me.txtNota22 = New Telerik.Reporting.TextBox()
		Me.txtNota40 = New Telerik.Reporting.TextBox()
		Me.txtNota39 = New Telerik.Reporting.TextBox()
		Me.txtNota37 = New Telerik.Reporting.TextBox()
		Me.txtNota38 = New Telerik.Reporting.TextBox()
		Me.txtNota42 = New Telerik.Reporting.TextBox()
		Me.txtNota41 = New Telerik.Reporting.TextBox()
		Me.txtNota32 = New Telerik.Reporting.TextBox()
		Me.txtNota33 = New Telerik.Reporting.TextBox()
		Me.txtNota35 = New Telerik.Reporting.TextBox()
		Me.txtNota34 = New Telerik.Reporting.TextBox()
		Me.txtNota36 = New Telerik.Reporting.TextBox()
		Me.txtNota31 = New Telerik.Reporting.TextBox()
		Me.txtNota27 = New Telerik.Reporting.TextBox()
		Me.txtNota28 = New Telerik.Reporting.TextBox()
		Me.txtNota30 = New Telerik.Reporting.TextBox()
		Me.txtNota29 = New Telerik.Reporting.TextBox()
		Me.txtNota25 = New Telerik.Reporting.TextBox()
		Me.txtNota26 = New Telerik.Reporting.TextBox()
		Me.txtNota24 = New Telerik.Reporting.TextBox()
		Me.HtmlTextBoxNotasFaltas = New Telerik.Reporting.HtmlTextBox()
		Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
		Me.txtTituloReport = New Telerik.Reporting.TextBox()
		Me.txtNomeEscola = New Telerik.Reporting.TextBox()
		Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
		Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
		Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
		Me.Shape2 = New Telerik.Reporting.Shape()
		Me.Shape1 = New Telerik.Reporting.Shape()
		Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
		Me.txtEscola = New Telerik.Reporting.TextBox()
		Me.TextBox6 = New Telerik.Reporting.TextBox()
		Me.TextBox14 = New Telerik.Reporting.TextBox()
		Me.TextBox13 = New Telerik.Reporting.TextBox()
		Me.txtTurma = New Telerik.Reporting.HtmlTextBox()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.TextBox195 = New Telerik.Reporting.TextBox()
		Me.TextBox199 = New Telerik.Reporting.TextBox()
		Me.TextBox151 = New Telerik.Reporting.TextBox()
		Me.TextBox152 = New Telerik.Reporting.TextBox()
		Me.TextBox153 = New Telerik.Reporting.TextBox()
		Me.TextBox154 = New Telerik.Reporting.TextBox()
		Me.TextBox155 = New Telerik.Reporting.TextBox()
		Me.TextBox156 = New Telerik.Reporting.TextBox()
		Me.TextBox157 = New Telerik.Reporting.TextBox()
		Me.TextBox158 = New Telerik.Reporting.TextBox()
		Me.TextBox159 = New Telerik.Reporting.TextBox()
		Me.TextBox160 = New Telerik.Reporting.TextBox()
		Me.TextBox161 = New Telerik.Reporting.TextBox()
		Me.TextBox162 = New Telerik.Reporting.TextBox()
		Me.TextBox163 = New Telerik.Reporting.TextBox()
		Me.TextBox164 = New Telerik.Reporting.TextBox()
		Me.TextBox165 = New Telerik.Reporting.TextBox()
		Me.TextBox166 = New Telerik.Reporting.TextBox()
		Me.TextBox167 = New Telerik.Reporting.TextBox()
		Me.TextBox168 = New Telerik.Reporting.TextBox()
		Me.TextBox169 = New Telerik.Reporting.TextBox()
		Me.TextBox170 = New Telerik.Reporting.TextBox()
		Me.TextBox171 = New Telerik.Reporting.TextBox()
		Me.TextBox172 = New Telerik.Reporting.TextBox()
		Me.TextBox173 = New Telerik.Reporting.TextBox()
		Me.TextBox174 = New Telerik.Reporting.TextBox()
		Me.TextBox175 = New Telerik.Reporting.TextBox()
		Me.TextBox176 = New Telerik.Reporting.TextBox()
		Me.TextBox177 = New Telerik.Reporting.TextBox()
		Me.TextBox178 = New Telerik.Reporting.TextBox()
		Me.TextBox179 = New Telerik.Reporting.TextBox()
		Me.TextBox180 = New Telerik.Reporting.TextBox()
		Me.TextBox181 = New Telerik.Reporting.TextBox()
		Me.TextBox182 = New Telerik.Reporting.TextBox()
		Me.TextBox183 = New Telerik.Reporting.TextBox()
		Me.TextBox184 = New Telerik.Reporting.TextBox()
		Me.TextBox185 = New Telerik.Reporting.TextBox()
		Me.TextBox186 = New Telerik.Reporting.TextBox()
		Me.TextBox187 = New Telerik.Reporting.TextBox()
		Me.TextBox188 = New Telerik.Reporting.TextBox()
		Me.TextBox189 = New Telerik.Reporting.TextBox()
		Me.TextBox190 = New Telerik.Reporting.TextBox()
		Me.TextBox191 = New Telerik.Reporting.TextBox()
		Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
		Me.txtOrgaoGestao = New Telerik.Reporting.TextBox()
		Me.txtTituloDocente = New Telerik.Reporting.TextBox()
		Me.txtTituloSecretario = New Telerik.Reporting.TextBox()
		Me.txtSecretario = New Telerik.Reporting.TextBox()
		Me.txtDTNome = New Telerik.Reporting.TextBox()
		Me.txtNomeOrgaoGestao = New Telerik.Reporting.TextBox()
		Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
		Me.TextBox53 = New Telerik.Reporting.TextBox()
		Me.TextBox100 = New Telerik.Reporting.TextBox()
		Me.htmlLegenda = New Telerik.Reporting.HtmlTextBox()
		Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		Dim TextBox2 As Telerik.Reporting.TextBox
		TextBox2 = New Telerik.Reporting.TextBox()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
		'
		'TextBox2
		'
		TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.950408935546875R), Telerik.Reporting.Drawing.Unit.Cm(1.3462144465847814E-07R))
		TextBox2.Name = "TextBox2"
		TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699989080429077R), Telerik.Reporting.Drawing.Unit.Cm(1.4999995231628418R))
		TextBox2.Style.BorderColor.Default = System.Drawing.Color.LightGray
		TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		TextBox2.Style.Color = System.Drawing.Color.Navy
		TextBox2.Style.Font.Bold = true
		TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		TextBox2.Value = "Averbamento"
		'
		'groupFooterSection
		'
		Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49386531114578247R)
		Me.groupFooterSection.Name = "groupFooterSection"
		Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
		Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
		'
		'groupHeaderSection
		'
		Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5003012418746948R)
		Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.txtDisc3, Me.txtDisc4, Me.txtDisc5, Me.txtDisc7, Me.txtDisc6, Me.txtDisc10, Me.txtDisc11, Me.txtDisc9, Me.txtDisc8, Me.txtDisc12, Me.txtDisc21, Me.txtDisc17, Me.txtDisc18, Me.txtDisc20, Me.txtDisc19, Me.txtDisc15, Me.txtDisc16, Me.txtDisc14, Me.txtDisc13, Me.txtDisc32, Me.txtDisc33, Me.txtDisc35, Me.txtDisc34, Me.txtDisc38, Me.txtDisc39, Me.txtDisc37, Me.txtDisc36, Me.txtDisc40, Me.txtDisc31, Me.txtDisc27, Me.txtDisc28, Me.txtDisc30, Me.txtDisc29, Me.txtDisc25, Me.txtDisc26, Me.txtDisc24, Me.txtDisc23, Me.txtDisc22, Me.txtDisc42, Me.txtDisc41, Me.txtMod22, Me.txtMod23, Me.txtMod24, Me.txtMod26, Me.txtMod25, Me.txtMod29, Me.txtMod30, Me.txtMod28, Me.txtMod27, Me.txtMod31, Me.txtMod36, Me.txtMod34, Me.txtMod35, Me.txtMod33, Me.txtMod32, Me.txtMod13, Me.txtMod14, Me.txtMod16, Me.txtMod15, Me.txtMod19, Me.txtMod20, Me.txtMod18, Me.txtMod17, Me.txtMod21, Me.txtMod12, Me.txtMod8, Me.txtMod9, Me.txtMod11, Me.txtMod10, Me.txtMod6, Me.txtMod7, Me.txtMod5, Me.txtMod4, Me.txtMod3, Me.txtMod41, Me.txtMod42, Me.txtMod40, Me.txtMod37, Me.txtMod39, Me.txtMod38, Me.txtNota3, Me.txtNota4, Me.txtNota5, Me.txtNota7, Me.txtNota6, Me.txtNota10, Me.txtNota11, Me.txtNota9, Me.txtNota8, Me.txtNota12, Me.txtNota21, Me.txtNota17, Me.txtNota18, Me.txtNota20, Me.txtNota19, Me.txtNota15, Me.txtNota16, Me.txtNota14, Me.txtNota13, Me.txtNota23, Me.txtNota22, Me.txtNota40, Me.txtNota39, Me.txtNota37, Me.txtNota38, Me.txtNota42, Me.txtNota41, Me.txtNota32, Me.txtNota33, Me.txtNota35, Me.txtNota34, Me.txtNota36, Me.txtNota31, Me.txtNota27, Me.txtNota28, Me.txtNota30, Me.txtNota29, Me.txtNota25, Me.txtNota26, Me.txtNota24, TextBox2, Me.HtmlTextBoxNotasFaltas})
		Me.groupHeaderSection.Name = "groupHeaderSection"
		Me.groupHeaderSection.PrintOnEveryPage = true
		'
		'TextBox10
		'
		Me.TextBox10.CanGrow = false
		Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.699900150299072R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox10.Style.Color = System.Drawing.Color.Navy
		Me.TextBox10.Style.Font.Bold = true
		Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
		Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox10.Value = "Disciplina"
		'
		'TextBox11
		'
		Me.TextBox11.CanGrow = false
		Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000990629196167R))
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox11.Style.Color = System.Drawing.Color.Green
		Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
		Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox11.Value = "Módulo nº"
		'
		'txtDisc3
		'
		Me.txtDisc3.CanGrow = false
		Me.txtDisc3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.700200080871582R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc3.Name = "txtDisc3"
		Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc3.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc3.Value = ""
		'
		'txtDisc4
		'
		Me.txtDisc4.CanGrow = false
		Me.txtDisc4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.45040225982666R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc4.Name = "txtDisc4"
		Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495984435081482R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc4.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc4.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc4.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc4.Value = ""
		'
		'txtDisc5
		'
		Me.txtDisc5.CanGrow = false
		Me.txtDisc5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200201034545898R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc5.Name = "txtDisc5"
		Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc5.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc5.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc5.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc5.Value = ""
		'
		'txtDisc7
		'
		Me.txtDisc7.CanGrow = false
		Me.txtDisc7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.700201034545898R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc7.Name = "txtDisc7"
		Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc7.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc7.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc7.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc7.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc7.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc7.Value = ""
		'
		'txtDisc6
		'
		Me.txtDisc6.CanGrow = false
		Me.txtDisc6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.95040225982666R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc6.Name = "txtDisc6"
		Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495973706245422R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc6.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc6.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc6.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc6.Value = ""
		'
		'txtDisc10
		'
		Me.txtDisc10.CanGrow = false
		Me.txtDisc10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.950403213500977R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc10.Name = "txtDisc10"
		Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7997991442680359R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc10.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc10.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc10.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc10.Value = ""
		'
		'txtDisc11
		'
		Me.txtDisc11.CanGrow = false
		Me.txtDisc11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.750402450561523R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc11.Name = "txtDisc11"
		Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496005892753601R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc11.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc11.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc11.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc11.Value = ""
		'
		'txtDisc9
		'
		Me.txtDisc9.CanGrow = false
		Me.txtDisc9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200201988220215R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc9.Name = "txtDisc9"
		Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc9.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc9.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc9.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc9.Value = ""
		'
		'txtDisc8
		'
		Me.txtDisc8.CanGrow = false
		Me.txtDisc8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.45040512084961R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc8.Name = "txtDisc8"
		Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.749799907207489R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtDisc8.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc8.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc8.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc8.Value = ""
		'
		'txtDisc12
		'
		Me.txtDisc12.CanGrow = false
		Me.txtDisc12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500205039978027R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc12.Name = "txtDisc12"
		Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499978542327881R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc12.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc12.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc12.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc12.Value = ""
		'
		'txtDisc21
		'
		Me.txtDisc21.CanGrow = false
		Me.txtDisc21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.400203704833984R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc21.Name = "txtDisc21"
		Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496080994606018R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtDisc21.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc21.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc21.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc21.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc21.Value = ""
		'
		'txtDisc17
		'
		Me.txtDisc17.CanGrow = false
		Me.txtDisc17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.350404739379883R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc17.Name = "txtDisc17"
		Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7998009920120239R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtDisc17.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc17.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc17.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc17.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc17.Value = ""
		'
		'txtDisc18
		'
		Me.txtDisc18.CanGrow = false
		Me.txtDisc18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.15040397644043R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc18.Name = "txtDisc18"
		Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496080994606018R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc18.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc18.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc18.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc18.Value = ""
		'
		'txtDisc20
		'
		Me.txtDisc20.CanGrow = false
		Me.txtDisc20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.65040397644043R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc20.Name = "txtDisc20"
		Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496080994606018R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc20.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc20.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc20.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc20.Value = ""
		'
		'txtDisc19
		'
		Me.txtDisc19.CanGrow = false
		Me.txtDisc19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.90020179748535R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc19.Name = "txtDisc19"
		Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7496080994606018R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc19.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc19.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc19.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc19.Value = ""
		'
		'txtDisc15
		'
		Me.txtDisc15.CanGrow = false
		Me.txtDisc15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.800204277038574R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc15.Name = "txtDisc15"
		Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7499978542327881R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
		Me.txtDisc15.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc15.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc15.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc15.Value = ""
		'
		'txtDisc16
		'
		Me.txtDisc16.CanGrow = false
		Me.txtDisc16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.550806045532227R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc16.Name = "txtDisc16"
		Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993994355201721R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc16.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc16.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc16.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc16.Value = ""
		'
		'txtDisc14
		'
		Me.txtDisc14.CanGrow = false
		Me.txtDisc14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.050402641296387R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc14.Name = "txtDisc14"
		Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7495984435081482R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc14.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc14.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc14.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc14.Value = ""
		'
		'txtDisc13
		'
		Me.txtDisc13.CanGrow = false
		Me.txtDisc13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.250805854797363R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
		Me.txtDisc13.Name = "txtDisc13"
		Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993962168693542R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
		Me.txtDisc13.Style.BackgroundColor = System.Drawing.Color.Transparent
		Me.txtDisc13.Style.BorderColor.Default = System.Drawing.Color.LightGray
		Me.txtDisc13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
		Me.txtDisc13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc13.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
		Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.txtDisc13.Value = ""
		'
		'txtDisc32
		'
		Me.txtDisc32.CanGrow = false
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
		InitializeComponentPart6()
		InitializeComponentPart7()
		InitializeComponentPart8()
	End Sub
End Class
End Namespace
