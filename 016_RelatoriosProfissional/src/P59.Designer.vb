Partial Class P59
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.HtmlDetails = New Telerik.Reporting.HtmlTextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtCargoServicosAdministrativos = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtCargoDireccao = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.htmlNumProcesso = New Telerik.Reporting.HtmlTextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCabecalho = New Telerik.Reporting.TextBox()
        Me.txtCargoDireccaoUpper = New Telerik.Reporting.TextBox()
        Me.txtNomeEscolaUpper = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtLocalData = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.pbLogoMinTrabalho, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtNomeEscola, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao, Me.Shape2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.463749885559082R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.TopLeftToBottomRight)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217R), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.596041679382324R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.TopLeftToBottomRight)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(2.6771655082702637R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlDetails})
        Me.detail.Name = "detail"
        '
        'HtmlDetails
        '
        Me.HtmlDetails.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.HtmlDetails.Name = "HtmlDetails"
        Me.HtmlDetails.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.HtmlDetails.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(11.166252136230469R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod, Me.Panel1, Me.Panel2, Me.txtLocalData, Me.TextBox1, Me.TextBox2, Me.Shape3})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox78
        '
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.226455688476562R), Telerik.Reporting.Drawing.Unit.Cm(9.955625534057617R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.226455688476562R), Telerik.Reporting.Drawing.Unit.Cm(9.40000057220459R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.126457214355469R), Telerik.Reporting.Drawing.Unit.Cm(9.40000057220459R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0997998714447021R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.932081699371338R), Telerik.Reporting.Drawing.Unit.Cm(9.40000057220459R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Fit
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026456717401742935R), Telerik.Reporting.Drawing.Unit.Cm(10.405417442321777R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026456717401742935R), Telerik.Reporting.Drawing.Unit.Cm(9.902709007263184R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026456717401742935R), Telerik.Reporting.Drawing.Unit.Cm(9.40000057220459R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5998997688293457R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.txtCargoServicosAdministrativos, Me.TextBox7, Me.HtmlTextBox2})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026456717401742935R), Telerik.Reporting.Drawing.Unit.Cm(3.6000030040740967R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1998996734619141R), Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.79990005493164063R), Telerik.Reporting.Drawing.Unit.Cm(4.2002005577087402R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = ""
        '
        'txtCargoServicosAdministrativos
        '
        Me.txtCargoServicosAdministrativos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.txtCargoServicosAdministrativos.Name = "txtCargoServicosAdministrativos"
        Me.txtCargoServicosAdministrativos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtCargoServicosAdministrativos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoServicosAdministrativos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoServicosAdministrativos.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.29999944567680359R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Gray
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Informação de ___/___/_____"
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.9001016616821289R), Telerik.Reporting.Drawing.Unit.Cm(0.00020105361181776971R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2996983528137207R), Telerik.Reporting.Drawing.Unit.Cm(1.2998002767562866R))
        Me.HtmlTextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.HtmlTextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.HtmlTextBox2.Style.Color = System.Drawing.Color.Gray
        Me.HtmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "<span style=""font-size: 10px; color: #808080""><span style=""font-size: 10px; colo" &
    "r: #808080""><p>N.º de recibo</p></span></span>"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCargoDireccao, Me.TextBox5, Me.TextBox4, Me.TextBox6, Me.htmlNumProcesso})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.74718189239502R), Telerik.Reporting.Drawing.Unit.Cm(3.6001031398773193R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtCargoDireccao
        '
        Me.txtCargoDireccao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5817823410034179R))
        Me.txtCargoDireccao.Name = "txtCargoDireccao"
        Me.txtCargoDireccao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtCargoDireccao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccao.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.80000042915344238R), Telerik.Reporting.Drawing.Unit.Cm(4.1819829940795898R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2489583492279053R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1997995376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "DEFERIDO/INDEFERIDO"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Gray
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Informação de ___/___/_____"
        '
        'htmlNumProcesso
        '
        Me.htmlNumProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.htmlNumProcesso.Name = "htmlNumProcesso"
        Me.htmlNumProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2996983528137207R), Telerik.Reporting.Drawing.Unit.Cm(1.2998002767562866R))
        Me.htmlNumProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.htmlNumProcesso.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlNumProcesso.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlNumProcesso.Style.Color = System.Drawing.Color.Gray
        Me.htmlNumProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.htmlNumProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.htmlNumProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlNumProcesso.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.399999618530273R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCabecalho, Me.txtCargoDireccaoUpper, Me.txtNomeEscolaUpper})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCabecalho
        '
        Me.txtCabecalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(2.0999996662139893R))
        Me.txtCabecalho.Name = "txtCabecalho"
        Me.txtCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.395624160766602R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtCabecalho.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCabecalho.Value = "EXMO(A). SENHOR(A)"
        '
        'txtCargoDireccaoUpper
        '
        Me.txtCargoDireccaoUpper.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(2.700200080871582R))
        Me.txtCargoDireccaoUpper.Name = "txtCargoDireccaoUpper"
        Me.txtCargoDireccaoUpper.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.395624160766602R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtCargoDireccaoUpper.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccaoUpper.Value = ""
        '
        'txtNomeEscolaUpper
        '
        Me.txtNomeEscolaUpper.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6041746139526367R), Telerik.Reporting.Drawing.Unit.Cm(3.3004004955291748R))
        Me.txtNomeEscolaUpper.Name = "txtNomeEscolaUpper"
        Me.txtNomeEscolaUpper.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.395624160766602R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtNomeEscolaUpper.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscolaUpper.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.6041746139526367R), Telerik.Reporting.Drawing.Unit.Cm(1.2171834707260132R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4222831726074219R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = " "
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.60864174365997314R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.395624160766602R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "O  requerente,"
        '
        'txtLocalData
        '
        Me.txtLocalData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtLocalData.Name = "txtLocalData"
        Me.txtLocalData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.395624160766602R), Telerik.Reporting.Drawing.Unit.Cm(0.60000008344650269R))
        Me.txtLocalData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalData.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(8.974517822265625R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.TopLeftToBottomRight)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.026357650756836R), Telerik.Reporting.Drawing.Unit.Cm(0.19999909400939941R))
        '
        'P59
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "P59"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.026456832885742R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents txtCabecalho As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDireccaoUpper As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscolaUpper As Telerik.Reporting.TextBox
    Private WithEvents HtmlDetails As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents txtCargoServicosAdministrativos As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDireccao As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents htmlNumProcesso As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtLocalData As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
End Class
