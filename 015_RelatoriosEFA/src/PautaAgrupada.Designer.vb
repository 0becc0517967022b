Partial Class PautaAgrupada
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Dim styleRule3 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola2 = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.textbox44 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.HtmlTextBoxDiretor = New Telerik.Reporting.HtmlTextBox()
        Me.shapeDiretor = New Telerik.Reporting.Shape()
        Me.txtDataDiretor = New Telerik.Reporting.TextBox()
        Me.txtFieldDiretor = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Dim TextBox14 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim TextBox17 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim HtmlTextBox1 As Telerik.Reporting.HtmlTextBox = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox14
        '
        TextBox14.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.9950292110443115R))
        TextBox14.Name = "TextBox14"
        TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772171020508R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        TextBox14.Value = "_____/_____/_____"
        '
        'TextBox17
        '
        TextBox17.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.4121125936508179R))
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.19577169418335R), Telerik.Reporting.Drawing.Unit.Cm(0.4099178910255432R))
        TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4R)
        TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        TextBox17.Value = "= Fields.Mediador"
        '
        'HtmlTextBox1
        '
        HtmlTextBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.3000006675720215R))
        HtmlTextBox1.Name = "HtmlTextBox1"
        HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772171020508R), Telerik.Reporting.Drawing.Unit.Cm(0.450000137090683R))
        HtmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        HtmlTextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        HtmlTextBox1.Value = "O(A) Mediador(a),"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox123, Me.TextBox2, Me.pbLogoCentral, Me.txtNomeEscola2, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.textbox44})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox123
        '
        Me.TextBox123.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5137417316436768R))
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(89.16483306884766R), Telerik.Reporting.Drawing.Unit.Cm(0.5998996496200562R))
        Me.TextBox123.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.White
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox123.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "= Fields.Turma"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.3812499046325684R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox2.Value = " "
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.99104118347168R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola2
        '
        Me.txtNomeEscola2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.7727082967758179R))
        Me.txtNomeEscola2.Name = "txtNomeEscola2"
        Me.txtNomeEscola2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola2.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola2.Style.Font.Bold = True
        Me.txtNomeEscola2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola2.Value = "= Fields.NomeEscola"
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.28333282470703R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.18520833551883698R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'textbox44
        '
        Me.textbox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.916458129882812R), Telerik.Reporting.Drawing.Unit.Cm(2.5137417316436768R))
        Me.textbox44.Name = "textbox44"
        Me.textbox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.7833194732666R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.textbox44.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.textbox44.Style.Color = System.Drawing.Color.White
        Me.textbox44.Style.Font.Bold = True
        Me.textbox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.textbox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.textbox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.textbox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.textbox44.Value = "PAUTA DE AVALIAÇÃO GLOBAL"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape7, TextBox14, Me.HtmlTextBoxDiretor, Me.shapeDiretor, Me.txtDataDiretor, Me.txtFieldDiretor, TextBox17, HtmlTextBox1, Me.TextBox1, Me.pbLogoRodape})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Shape7
        '
        Me.Shape7.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(1.2533625364303589R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'HtmlTextBoxDiretor
        '
        Me.HtmlTextBoxDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.HtmlTextBoxDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.147558212280273R), Telerik.Reporting.Drawing.Unit.Cm(0.3000006675720215R))
        Me.HtmlTextBoxDiretor.Name = "HtmlTextBoxDiretor"
        Me.HtmlTextBoxDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.HtmlTextBoxDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.HtmlTextBoxDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.HtmlTextBoxDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBoxDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBoxDiretor.Value = "O(A) Diretor(a),"
        '
        'shapeDiretor
        '
        Me.shapeDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.shapeDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.147558212280273R), Telerik.Reporting.Drawing.Unit.Cm(1.2533625364303589R))
        Me.shapeDiretor.Name = "shapeDiretor"
        Me.shapeDiretor.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.shapeDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195772647857666R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.shapeDiretor.Style.LineColor = System.Drawing.Color.Black
        Me.shapeDiretor.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtDataDiretor
        '
        Me.txtDataDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtDataDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.147558212280273R), Telerik.Reporting.Drawing.Unit.Cm(1.9950292110443115R))
        Me.txtDataDiretor.Name = "txtDataDiretor"
        Me.txtDataDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        Me.txtDataDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtDataDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.txtDataDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDataDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDataDiretor.Value = "_____/_____/_____"
        '
        'txtFieldDiretor
        '
        Me.txtFieldDiretor.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtFieldDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.147558212280273R), Telerik.Reporting.Drawing.Unit.Cm(1.4121125936508179R))
        Me.txtFieldDiretor.Name = "txtFieldDiretor"
        Me.txtFieldDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.195773124694824R), Telerik.Reporting.Drawing.Unit.Cm(0.42309001088142395R))
        Me.txtFieldDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtFieldDiretor.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(4R)
        Me.txtFieldDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFieldDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtFieldDiretor.Value = "= Fields.Diretor"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.3000006675720215R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.916482925415039R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Legenda"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.3000006675720215R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoRodape.Style.Color = System.Drawing.Color.Gray
        '
        'PautaAgrupada
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.pageFooterSection1})
        Me.Name = "Report3"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R), Telerik.Reporting.Drawing.Unit.Mm(5R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule3.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule3})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola2 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents textbox44 As Telerik.Reporting.TextBox
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Friend WithEvents HtmlTextBoxDiretor As Telerik.Reporting.HtmlTextBox
    Private WithEvents shapeDiretor As Telerik.Reporting.Shape
    Private WithEvents txtDataDiretor As Telerik.Reporting.TextBox
    Friend WithEvents txtFieldDiretor As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
End Class
