Partial Class P67
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtNomePrograma As Telerik.Reporting.TextBox
    Private WithEvents txtVersaoPrograma As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoCliente As Telerik.Reporting.TextBox
    Private WithEvents txtNIF As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents txtEmail As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P67))
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtNomePrograma = New Telerik.Reporting.TextBox()
        Me.txtVersaoPrograma = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtCodigoCliente = New Telerik.Reporting.TextBox()
        Me.txtNIF = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtEmail = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.6997997760772705R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.txtNomeEscola, Me.Shape1, Me.HtmlTextBox1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9085415601730347R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2999999523162842R))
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
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.776249885559082R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.HtmlTextBox1.Style.Color = System.Drawing.Color.Gray
        Me.HtmlTextBox1.Style.Font.Bold = True
        Me.HtmlTextBox1.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(9.153799057006836R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtNomePrograma, Me.txtVersaoPrograma, Me.TextBox3, Me.TextBox4, Me.Shape3, Me.txtEscola, Me.TextBox6, Me.TextBox2, Me.txtCodigoCliente, Me.txtNIF, Me.TextBox7, Me.TextBox5, Me.TextBox8, Me.txtEmail, Me.TextBox10, Me.TextBox18, Me.TextBox17})
        Me.detail.Name = "detail"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = False
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Nome do  Programa"
        '
        'txtNomePrograma
        '
        Me.txtNomePrograma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800200462341309R), Telerik.Reporting.Drawing.Unit.Cm(1.4001998901367188R))
        Me.txtNomePrograma.Name = "txtNomePrograma"
        Me.txtNomePrograma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.19959831237793R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomePrograma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomePrograma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomePrograma.Style.Color = System.Drawing.Color.Black
        Me.txtNomePrograma.Style.Font.Bold = False
        Me.txtNomePrograma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomePrograma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomePrograma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomePrograma.Value = ""
        '
        'txtVersaoPrograma
        '
        Me.txtVersaoPrograma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(2.4001998901367188R))
        Me.txtVersaoPrograma.Name = "txtVersaoPrograma"
        Me.txtVersaoPrograma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.39979887008667R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVersaoPrograma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtVersaoPrograma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtVersaoPrograma.Style.Color = System.Drawing.Color.Black
        Me.txtVersaoPrograma.Style.Font.Bold = False
        Me.txtVersaoPrograma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtVersaoPrograma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVersaoPrograma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVersaoPrograma.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.4001998901367188R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.89979887008667R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Versão do  Programa"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(4.80019998550415R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Color = System.Drawing.Color.Gray
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "IDENTIFICAÇÃO DO CLIENTE"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1001996994018555R), Telerik.Reporting.Drawing.Unit.Cm(4.80019998550415R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.8996000289917R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1001996994018555R), Telerik.Reporting.Drawing.Unit.Cm(6.000199794769287R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.8996000289917R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Bold = False
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(6.000199794769287R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "NOME DA ESCOLA"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.200199604034424R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = False
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "CÓDIGO DO CLIENTE"
        '
        'txtCodigoCliente
        '
        Me.txtCodigoCliente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.100100517272949R), Telerik.Reporting.Drawing.Unit.Cm(7.200199604034424R))
        Me.txtCodigoCliente.Name = "txtCodigoCliente"
        Me.txtCodigoCliente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.999899864196777R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCodigoCliente.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCodigoCliente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCodigoCliente.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoCliente.Style.Font.Bold = False
        Me.txtCodigoCliente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCodigoCliente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtCodigoCliente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoCliente.Value = ""
        '
        'txtNIF
        '
        Me.txtNIF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.120201110839844R), Telerik.Reporting.Drawing.Unit.Cm(8.400199890136719R))
        Me.txtNIF.Name = "txtNIF"
        Me.txtNIF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.999899864196777R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNIF.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNIF.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNIF.Style.Color = System.Drawing.Color.Black
        Me.txtNIF.Style.Font.Bold = False
        Me.txtNIF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNIF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtNIF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNIF.Value = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.020100517198443413R), Telerik.Reporting.Drawing.Unit.Cm(8.400199890136719R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Bold = False
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "NIF"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.600200653076172R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox5.Style.Color = System.Drawing.Color.Gray
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R), Telerik.Reporting.Drawing.Unit.Cm(10.800203323364258R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "E-mail do Responsável"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.20009994506836R), Telerik.Reporting.Drawing.Unit.Cm(10.800203323364258R))
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEmail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmail.Style.Color = System.Drawing.Color.Black
        Me.txtEmail.Style.Font.Bold = False
        Me.txtEmail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.txtEmail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmail.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.20009994506836R), Telerik.Reporting.Drawing.Unit.Cm(11.600199699401855R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = ""
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.513545989990234R), Telerik.Reporting.Drawing.Unit.Cm(22.62439727783203R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.486453056335449R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox18.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = ""
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.513545989990234R), Telerik.Reporting.Drawing.Unit.Cm(21.9554386138916R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.486453056335449R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "O Responsável"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.TextBox177, Me.TextBox178})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.510817527770996R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.388981342315674R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox177.Style.Font.Name = "Tahoma"
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "Impresso em:"
        '
        'TextBox178
        '
        Me.TextBox178.Format = "{0:g}"
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.3000010550022125R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0997982025146484R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox178.Style.Font.Name = "Tahoma"
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Now()"
        '
        'P67
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "P67"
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
