Namespace Relatorios.Alunos.EB122
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtConvocatoria = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.HtmltxtPonto = New Telerik.Reporting.HtmlTextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeDT5 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT6 = New Telerik.Reporting.HtmlTextBox()
        Me.txtNomeDT7 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT8 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT9 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.pnlJanela = New Telerik.Reporting.Panel()
        Me.txtEnvelopeBR = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeBL = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeTL = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeTR = New Telerik.Reporting.TextBox()
        Me.htxtMorada = New Telerik.Reporting.HtmlTextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.lblObservacoes = New Telerik.Reporting.TextBox()
        Me.txtObservacoes = New Telerik.Reporting.TextBox()
        Me.txtLocalData = New Telerik.Reporting.TextBox()
        Me.txtNomeDT3 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT4 = New Telerik.Reporting.TextBox()
        Me.txtNomeDT = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.899999737739563R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtConvocatoria})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.txtConvocatoria.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R))
        Me.txtConvocatoria.Name = "txtConvocatoria"
        Me.txtConvocatoria.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.600000262260437R))
        Me.txtConvocatoria.Value = Nothing
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.984375R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.4677083492279053R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4000002443790436R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmltxtPonto})
        Me.detail.Name = "detail"
        Me.HtmltxtPonto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.HtmltxtPonto.Name = "HtmltxtPonto"
        Me.HtmltxtPonto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.HtmltxtPonto.Value = "<span style=""color: #808080"">{Fields.NumeroPonto} - </span><span style=""color: #000000"">{Fields.DescricaoPonto}</span>"
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.797295093536377R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeDT5, Me.txtNomeDT6, Me.txtNomeDT7, Me.txtNomeDT8, Me.txtNomeDT9, Me.TextBox20, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtImpresso})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.PrintOnFirstPage = False
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeDT5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.6027106046676636R))
        Me.txtNomeDT5.Name = "txtNomeDT5"
        Me.txtNomeDT5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97198486328125R), Telerik.Reporting.Drawing.Unit.Cm(0.20000091195106506R))
        Me.txtNomeDT5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeDT5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeDT5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNomeDT5.Style.Color = System.Drawing.Color.Black
        Me.txtNomeDT5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeDT5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT5.Value = " "
        Me.txtNomeDT6.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeDT6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8027114868164062R))
        Me.txtNomeDT6.Name = "txtNomeDT6"
        Me.txtNomeDT6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.972084045410156R), Telerik.Reporting.Drawing.Unit.Cm(1.04743492603302R))
        Me.txtNomeDT6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeDT6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtNomeDT6.Value = Nothing
        Me.txtNomeDT7.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeDT7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.930000066757202R))
        Me.txtNomeDT7.Name = "txtNomeDT7"
        Me.txtNomeDT7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeDT7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeDT7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT7.Value = ""
        Me.txtNomeDT8.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeDT8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.3299999237060547R))
        Me.txtNomeDT8.Name = "txtNomeDT8"
        Me.txtNomeDT8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeDT8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeDT8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT8.Value = "Data: ___/___/___"
        Me.txtNomeDT9.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtNomeDT9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.930000066757202R))
        Me.txtNomeDT9.Name = "txtNomeDT9"
        Me.txtNomeDT9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeDT9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeDT9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeDT9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT9.Value = "O(A) Encarregado(a) de Educação"
        Me.TextBox20.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.500199317932129R), Telerik.Reporting.Drawing.Unit.Cm(3.3299999237060547R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.471885681152344R), Telerik.Reporting.Drawing.Unit.Cm(0.7000008821487427R))
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = " "
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.99540901184082R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.00459098815918R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.5091711282730103R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(1.0302181243896484R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtImpresso.Format = "{0:d}"
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0302181243896484R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.788958549499512R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = ""
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(6.099999904632568R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.pnlJanela})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016R), Telerik.Reporting.Drawing.Unit.Cm(0.6000009179115295R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "CONVOCATÓRIA"
        Me.pnlJanela.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.pnlJanela.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEnvelopeBR, Me.txtEnvelopeBL, Me.txtEnvelopeTL, Me.txtEnvelopeTR, Me.htxtMorada})
        Me.pnlJanela.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pnlJanela.Name = "pnlJanela"
        Me.pnlJanela.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Mm(40.0R))
        Me.pnlJanela.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlJanela.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.pnlJanela.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pnlJanela.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.txtEnvelopeBR.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEnvelopeBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.189416885375977R), Telerik.Reporting.Drawing.Unit.Cm(3.699897289276123R))
        Me.txtEnvelopeBR.Name = "txtEnvelopeBR"
        Me.txtEnvelopeBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeBR.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBR.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeBR.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBR.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.Visible = True
        Me.txtEnvelopeBR.Value = " "
        Me.txtEnvelopeBL.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEnvelopeBL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(3.6998963356018066R))
        Me.txtEnvelopeBL.Name = "txtEnvelopeBL"
        Me.txtEnvelopeBL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeBL.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBL.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeBL.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.Visible = True
        Me.txtEnvelopeBL.Value = " "
        Me.txtEnvelopeTL.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtEnvelopeTL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-2.6283992760056663E-09R))
        Me.txtEnvelopeTL.Name = "txtEnvelopeTL"
        Me.txtEnvelopeTL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeTL.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeTL.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeTL.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTL.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.Visible = True
        Me.txtEnvelopeTL.Value = " "
        Me.txtEnvelopeTR.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEnvelopeTR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.189414978027344R), Telerik.Reporting.Drawing.Unit.Cm(-8.93655727196574E-09R))
        Me.txtEnvelopeTR.Name = "txtEnvelopeTR"
        Me.txtEnvelopeTR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeTR.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeTR.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEnvelopeTR.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTR.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.Visible = True
        Me.txtEnvelopeTR.Value = " "
        Me.htxtMorada.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.htxtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.htxtMorada.Name = "htxtMorada"
        Me.htxtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Mm(40.0R))
        Me.htxtMorada.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Value = "=Fields.TextoJanelaMorada"
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.997291088104248R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblObservacoes, Me.txtObservacoes, Me.txtLocalData, Me.txtNomeDT3, Me.txtNomeDT4, Me.txtNomeDT})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.lblObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.lblObservacoes.Name = "lblObservacoes"
        Me.lblObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblObservacoes.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblObservacoes.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblObservacoes.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblObservacoes.Style.Color = System.Drawing.Color.Navy
        Me.lblObservacoes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblObservacoes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblObservacoes.Value = "Observações"
        Me.txtObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R))
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99989891052246R), Telerik.Reporting.Drawing.Unit.Cm(0.6997997164726257R))
        Me.txtObservacoes.Style.Color = System.Drawing.Color.Black
        Me.txtObservacoes.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtObservacoes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtObservacoes.Value = ""
        Me.txtLocalData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R))
        Me.txtLocalData.Name = "txtLocalData"
        Me.txtLocalData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtLocalData.Style.Color = System.Drawing.Color.Black
        Me.txtLocalData.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLocalData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalData.Value = ""
        Me.txtNomeDT3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R))
        Me.txtNomeDT3.Name = "txtNomeDT3"
        Me.txtNomeDT3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeDT3.Style.Color = System.Drawing.Color.Black
        Me.txtNomeDT3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeDT3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT3.Value = "O(A) Diretor(a) de Turma"
        Me.txtNomeDT4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(4.100000858306885R))
        Me.txtNomeDT4.Name = "txtNomeDT4"
        Me.txtNomeDT4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.998342514038086R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeDT4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeDT4.Style.Color = System.Drawing.Color.Black
        Me.txtNomeDT4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeDT4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT4.Value = " "
        Me.txtNomeDT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.000102043151855R), Telerik.Reporting.Drawing.Unit.Cm(4.500201225280762R))
        Me.txtNomeDT.Name = "txtNomeDT"
        Me.txtNomeDT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeDT.Style.Color = System.Drawing.Color.Black
        Me.txtNomeDT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeDT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeDT.Value = ""
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB122"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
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
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents txtConvocatoria As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents lblObservacoes As Telerik.Reporting.TextBox
    Friend WithEvents txtObservacoes As Telerik.Reporting.TextBox
    Friend WithEvents txtLocalData As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT3 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT4 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT5 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT6 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtNomeDT7 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT8 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeDT9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents HtmltxtPonto As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtNomeDT As Telerik.Reporting.TextBox
    Friend WithEvents pnlJanela As Telerik.Reporting.Panel
    Friend WithEvents txtEnvelopeBR As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeBL As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeTL As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeTR As Telerik.Reporting.TextBox
    Friend WithEvents htxtMorada As Telerik.Reporting.HtmlTextBox
End Class
End Namespace
