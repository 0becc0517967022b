Partial Class ComunicacaoAusencia

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtDeclaracao As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel8 As Telerik.Reporting.Panel
    Friend WithEvents Panel9 As Telerik.Reporting.Panel
    Friend WithEvents Panel10 As Telerik.Reporting.Panel
    Friend WithEvents Panel11 As Telerik.Reporting.Panel
    Friend WithEvents HtmlTextBox4 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox3 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel12 As Telerik.Reporting.Panel
    Friend WithEvents Panel14 As Telerik.Reporting.Panel
    Friend WithEvents HtmlTextBox6 As Telerik.Reporting.HtmlTextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComunicacaoAusencia))
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtDeclaracao = New Telerik.Reporting.HtmlTextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel4})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.pageHeaderSection1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0R)
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0047929887659847736R), Telerik.Reporting.Drawing.Unit.Cm(2.7999999523162842R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000200271606445R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.Panel1.Style.BackgroundColor = System.Drawing.Color.Gray
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010041474888566881R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1951069831848145R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Comunicação de ausência"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.1954078674316406R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.804792404174805R), Telerik.Reporting.Drawing.Unit.Cm(0.70000004768371582R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "Tahoma"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.DocenteNaoDocente"
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.pbLogoCentral})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00009992122068069875R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.986776351928711R), Telerik.Reporting.Drawing.Unit.Cm(2.4999001026153564R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2000005245208740R), Telerik.Reporting.Drawing.Unit.Cm(1.8999001979827881R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.599498748779297R), Telerik.Reporting.Drawing.Unit.Cm(0.40000060200691223R))
        Me.TextBox5.Style.Color = System.Drawing.Color.DimGray
        Me.TextBox5.Style.Font.Bold = True
        Me.TextBox5.Style.Font.Name = "Tahoma"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.NomeEscola"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImgCabecalho"))
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6385412216186523R), Telerik.Reporting.Drawing.Unit.Cm(0.2999001145362854R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(19.100002288818359R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.Panel12})
        Me.detail.KeepTogether = True
        Me.detail.Name = "detail"
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDeclaracao})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(5.599899768829346R))
        '
        'txtDeclaracao
        '
        Me.txtDeclaracao.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDeclaracao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDeclaracao.Name = "txtDeclaracao"
        Me.txtDeclaracao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(5.599899768829346R))
        Me.txtDeclaracao.Style.Font.Name = "Tahoma"
        Me.txtDeclaracao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDeclaracao.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDeclaracao.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtDeclaracao.Value = resources.GetString("txtDeclaracao.Value")
        '
        'Panel3
        '
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6, Me.Panel9})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.599899768829346R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(9.0001001358032227R))
        '
        'Panel6
        '
        Me.Panel6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7, Me.Panel8})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        '
        'Panel7
        '
        Me.Panel7.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.HtmlTextBox1.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'Panel8
        '
        Me.Panel8.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox4})
        Me.Panel8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5049934387207031R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel9
        '
        Me.Panel9.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel10, Me.Panel11})
        Me.Panel9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        '
        'Panel10
        '
        Me.Panel10.Docking = Telerik.Reporting.DockingStyle.Left
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox2})
        Me.Panel10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel11
        '
        Me.Panel11.Docking = Telerik.Reporting.DockingStyle.Right
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox3})
        Me.Panel11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5049934387207031R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6915742158889771R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel5})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        Me.pageFooterSection1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Pixel(1.0R)
        '
        'Panel5
        '
        Dim FormattingRule1Filter1 As Telerik.Reporting.Filter = New Telerik.Reporting.Filter("= Fields.SuprimeRodape", Telerik.Reporting.FilterOperator.Equal, "True")
        FormattingRule1.Filters.Add(FormattingRule1Filter1)
        FormattingRule1.Style.Visible = False
        Me.Panel5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.TextBox6, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtImpresso})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00000032170211738957278R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(1.6915738582611084R))
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907104R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.986774444580078R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.Color = System.Drawing.Color.Gray
        '
        'TextBox6
        '
        Me.TextBox6.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox6.Angle = 0R
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2868747711181641R), Telerik.Reporting.Drawing.Unit.Cm(1.1939500570297241R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6999006271362305R), Telerik.Reporting.Drawing.Unit.Cm(0.39667496085166931R))
        Me.TextBox6.Style.Color = System.Drawing.Color.Gray
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Fax: {Fields.FaxEscola}"
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Angle = 0R
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9849007129669189R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Name = "Tahoma"
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = "Telf: {Fields.TelefoneEscola}"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Angle = 0R
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.2868747711181641R), Telerik.Reporting.Drawing.Unit.Cm(0.79707503318786621R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.6999006271362305R), Telerik.Reporting.Drawing.Unit.Cm(0.39667496085166931R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Name = "Tahoma"
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = "Email: {Fields.EmailEscola}"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Angle = 0R
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9952082633972168R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.006465911865234R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Name = "Tahoma"
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = "= Fields.MoradaEscola"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Name = "Tahoma"
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtImpresso
        '
        Me.txtImpresso.Angle = 0R
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1906249523162842R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Panel12
        '
        Me.Panel12.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel14})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(14.600000381469727R))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        '
        'Panel14
        '
        Me.Panel14.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox6})
        Me.Panel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.Panel14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel14.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'HtmlTextBox6
        '
        Me.HtmlTextBox6.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.HtmlTextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox6.Name = "HtmlTextBox6"
        Me.HtmlTextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.HtmlTextBox6.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox6.Value = resources.GetString("HtmlTextBox6.Value")
        '
        'HtmlTextBox3
        '
        Me.HtmlTextBox3.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.HtmlTextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox3.Name = "HtmlTextBox3"
        Me.HtmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.HtmlTextBox3.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox3.Value = resources.GetString("HtmlTextBox3.Value")
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.HtmlTextBox2.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = resources.GetString("HtmlTextBox2.Value")
        '
        'HtmlTextBox4
        '
        Me.HtmlTextBox4.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.HtmlTextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.HtmlTextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.5R))
        Me.HtmlTextBox4.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.HtmlTextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox4.Value = resources.GetString("HtmlTextBox4.Value")
        '
        'ComunicacaoAusencia
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(15.0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.004993438720703R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
