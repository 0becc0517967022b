Namespace Relatorios.Alunos.RelatorioOficioAlunos
Partial Class Relatorio
#Region "Component Designer generated code"
    ''' <summary>
    ''' Required method for telerik Reporting designer support.
    ''' Do not change the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pnlCabecalho = New Telerik.Reporting.Panel()
        Me.pbLogoEscola = New Telerik.Reporting.PictureBox()
        Me.pbOrgRegulador = New Telerik.Reporting.PictureBox()
        Me.pbHeader = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.lbVRef = New Telerik.Reporting.TextBox()
        Me.txtVRef = New Telerik.Reporting.TextBox()
        Me.txtNRef = New Telerik.Reporting.TextBox()
        Me.lbNRef = New Telerik.Reporting.TextBox()
        Me.txtData = New Telerik.Reporting.TextBox()
        Me.lbData = New Telerik.Reporting.TextBox()
        Me.txtAssunto = New Telerik.Reporting.TextBox()
        Me.lbAssunto = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.lblAluno = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pnlRodapeTexto = New Telerik.Reporting.Panel()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtTelefone = New Telerik.Reporting.TextBox()
        Me.txtFax = New Telerik.Reporting.TextBox()
        Me.txtEMail = New Telerik.Reporting.TextBox()
        Me.txtTimeStamp = New Telerik.Reporting.TextBox()
        Me.pbRodape = New Telerik.Reporting.PictureBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pnlJanela = New Telerik.Reporting.Panel()
        Me.txtEnvelopeBR = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeBL = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeTL = New Telerik.Reporting.TextBox()
        Me.txtEnvelopeTR = New Telerik.Reporting.TextBox()
        Me.htxtMorada = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlCabecalho, Me.pbHeader})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.pageHeaderSection1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        ' 
        ' pnlCabecalho
        ' 
        Me.pnlCabecalho.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEscola, Me.pbOrgRegulador})
        Me.pnlCabecalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pnlCabecalho.Name = "pnlCabecalho"
        Me.pnlCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        ' 
        ' pbLogoEscola
        ' 
        Me.pbLogoEscola.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImagemCabecalhoLogotipoEscola"))
        Me.pbLogoEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pbLogoEscola.Name = "pbLogoEscola"
        Me.pbLogoEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R))
        Me.pbLogoEscola.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        ' 
        ' pbOrgRegulador
        ' 
        Me.pbOrgRegulador.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImagemCabecalhoOrgaoRegulador"))
        Me.pbOrgRegulador.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pbOrgRegulador.Name = "pbOrgRegulador"
        Me.pbOrgRegulador.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbOrgRegulador.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        ' 
        ' pbHeader
        ' 
        Me.pbHeader.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemCabecalho"))
        Me.pbHeader.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0000998539399006404R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbHeader.Name = "pbHeader"
        Me.pbHeader.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.992715835571289R), Telerik.Reporting.Drawing.Unit.Cm(2.9999003410339355R))
        Me.pbHeader.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        ' 
        ' detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(223.99998474121094R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lbVRef, Me.txtVRef, Me.txtNRef, Me.lbNRef, Me.txtData, Me.lbData, Me.txtAssunto, Me.lbAssunto, Me.HtmlTextBox1, Me.lblAluno, Me.pnlJanela})
        Me.detail.Name = "detail"
        ' 
        ' lbVRef
        ' 
        Me.lbVRef.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.lbVRef.Name = "lbVRef"
        Me.lbVRef.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.lbVRef.Value = "Vossa referência"
        ' 
        ' txtVRef
        ' 
        Me.txtVRef.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.txtVRef.Name = "txtVRef"
        Me.txtVRef.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtVRef.Value = "= Fields.SuaReferencia"
        ' 
        ' txtNRef
        ' 
        Me.txtNRef.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.txtNRef.Name = "txtNRef"
        Me.txtNRef.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtNRef.Value = "= Fields.NossaReferencia"
        ' 
        ' lbNRef
        ' 
        Me.lbNRef.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.lbNRef.Name = "lbNRef"
        Me.lbNRef.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.lbNRef.Value = "Nossa referência"
        ' 
        ' txtData
        ' 
        Me.txtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(6.0R))
        Me.txtData.Name = "txtData"
        Me.txtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(1.0997996330261231R))
        Me.txtData.Value = "= Fields.Data"
        ' 
        ' lbData
        ' 
        Me.lbData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(5.5R))
        Me.lbData.Name = "lbData"
        Me.lbData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.6999995708465576R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.lbData.Value = "Data"
        ' 
        ' txtAssunto
        ' 
        Me.txtAssunto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.txtAssunto.Name = "txtAssunto"
        Me.txtAssunto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.699796676635742R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.txtAssunto.Value = "= Fields.Assunto"
        ' 
        ' lbAssunto
        ' 
        Me.lbAssunto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(9.5R))
        Me.lbAssunto.Name = "lbAssunto"
        Me.lbAssunto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000005006790161R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.lbAssunto.Value = "Assunto:"
        ' 
        ' HtmlTextBox1
        ' 
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39999964833259583R), Telerik.Reporting.Drawing.Unit.Cm(10.999999046325684R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(11.000000953674316R))
        Me.HtmlTextBox1.Value = "{Fields.Mensagem}"
        ' 
        ' lblAluno
        ' 
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.DestinatarioEEouOutro", Telerik.Reporting.FilterOperator.Equal, "FALSE"))
        formattingRule1.Style.Visible = False
        Me.lblAluno.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.lblAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(8.0R))
        Me.lblAluno.Name = "lblAluno"
        Me.lblAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.299997329711914R), Telerik.Reporting.Drawing.Unit.Cm(1.1000001430511475R))
        Me.lblAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.lblAluno.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.lblAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAluno.Value = "Ofício relativo ao aluno {Fields.NomeAluno}"
        ' 
        ' pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2999985218048096R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlRodapeTexto, Me.pbRodape})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        ' 
        ' pnlRodapeTexto
        ' 
        Me.pnlRodapeTexto.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.txtMorada, Me.txtTelefone, Me.txtFax, Me.txtEMail, Me.txtTimeStamp})
        Me.pnlRodapeTexto.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.pnlRodapeTexto.Name = "pnlRodapeTexto"
        Me.pnlRodapeTexto.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        ' 
        ' txtNomeEscola
        ' 
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.1904268264770508R))
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtNomeEscola.Value = "=Fields.NomeEscola"
        ' 
        ' txtMorada
        ' 
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1904268264770508R))
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMorada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMorada.Value = "= Fields.Morada"
        ' 
        ' txtTelefone
        ' 
        Me.txtTelefone.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.292916297912598R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtTelefone.Name = "txtTelefone"
        Me.txtTelefone.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.699897289276123R), Telerik.Reporting.Drawing.Unit.Cm(0.39145755767822266R))
        Me.txtTelefone.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelefone.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelefone.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelefone.Value = "Tel.:{Fields.Telefone}"
        ' 
        ' txtFax
        ' 
        Me.txtFax.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.292916297912598R), Telerik.Reporting.Drawing.Unit.Cm(0.600002110004425R))
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.699897289276123R), Telerik.Reporting.Drawing.Unit.Cm(0.39145755767822266R))
        Me.txtFax.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFax.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFax.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFax.Value = "Fax: {Fields.Fax}"
        ' 
        ' txtEMail
        ' 
        Me.txtEMail.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.49562406539917R), Telerik.Reporting.Drawing.Unit.Cm(1.3000013828277588R))
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.49718952178955R), Telerik.Reporting.Drawing.Unit.Cm(0.39145755767822266R))
        Me.txtEMail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEMail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEMail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEMail.Value = "Email: {Fields.Email}"
        ' 
        ' txtTimeStamp
        ' 
        Me.txtTimeStamp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3000013828277588R))
        Me.txtTimeStamp.Name = "txtTimeStamp"
        Me.txtTimeStamp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.79989767074585R), Telerik.Reporting.Drawing.Unit.Cm(0.39145755767822266R))
        Me.txtTimeStamp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTimeStamp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTimeStamp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTimeStamp.Value = "Impresso em: {Now()}"
        ' 
        ' pbRodape
        ' 
        Me.pbRodape.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImagemRodape"))
        Me.pbRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.pbRodape.Name = "pbRodape"
        Me.pbRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.pbRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        ' 
        ' ObjectDataSource1
        ' 
        Me.ObjectDataSource1.DataSource = GetType(ODS)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        ' 
        ' pnlJanela
        ' 
        Me.pnlJanela.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Top
        Me.pnlJanela.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEnvelopeBR, Me.txtEnvelopeBL, Me.txtEnvelopeTL, Me.txtEnvelopeTR, Me.htxtMorada})
        Me.pnlJanela.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pnlJanela.Name = "pnlJanela"
        Me.pnlJanela.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Mm(40.0R))
        Me.pnlJanela.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlJanela.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pnlJanela.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.pnlJanela.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        ' 
        ' txtEnvelopeBR
        ' 
        Me.txtEnvelopeBR.Anchoring = Telerik.Reporting.AnchoringStyles.Right Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtEnvelopeBR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1894168853759766R), Telerik.Reporting.Drawing.Unit.Cm(3.6998972892761231R))
        Me.txtEnvelopeBR.Name = "txtEnvelopeBR"
        Me.txtEnvelopeBR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeBR.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeBR.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBR.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeBR.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBR.Style.Visible = True
        Me.txtEnvelopeBR.Value = " "
        ' 
        ' txtEnvelopeBL
        ' 
        Me.txtEnvelopeBL.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtEnvelopeBL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(3.6998963356018066R))
        Me.txtEnvelopeBL.Name = "txtEnvelopeBL"
        Me.txtEnvelopeBL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeBL.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeBL.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeBL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeBL.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeBL.Style.Visible = True
        Me.txtEnvelopeBL.Value = " "
        ' 
        ' txtEnvelopeTL
        ' 
        Me.txtEnvelopeTL.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Top
        Me.txtEnvelopeTL.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-0.0000000026283992760056663R))
        Me.txtEnvelopeTL.Name = "txtEnvelopeTL"
        Me.txtEnvelopeTL.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeTL.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTL.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeTL.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTL.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeTL.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTL.Style.Visible = True
        Me.txtEnvelopeTL.Value = " "
        ' 
        ' txtEnvelopeTR
        ' 
        Me.txtEnvelopeTR.Anchoring = Telerik.Reporting.AnchoringStyles.Right Or Telerik.Reporting.AnchoringStyles.Top
        Me.txtEnvelopeTR.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1894149780273438R), Telerik.Reporting.Drawing.Unit.Cm(-0.00000000893655727196574R))
        Me.txtEnvelopeTR.Name = "txtEnvelopeTR"
        Me.txtEnvelopeTR.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30958205461502075R), Telerik.Reporting.Drawing.Unit.Mm(3.0000057220458984R))
        Me.txtEnvelopeTR.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTR.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEnvelopeTR.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeTR.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtEnvelopeTR.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.30000001192092896R)
        Me.txtEnvelopeTR.Style.Visible = True
        Me.txtEnvelopeTR.Value = " "
        ' 
        ' htxtMorada
        ' 
        Me.htxtMorada.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.htxtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.htxtMorada.Name = "htxtMorada"
        Me.htxtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Mm(40.0R))
        Me.htxtMorada.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R)
        Me.htxtMorada.Value = "=Fields.TextoJanelaMorada"
        ' 
        ' RelatorioSaida
        '
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "RelatorioSaida"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents lbVRef As Telerik.Reporting.TextBox
    Friend WithEvents txtVRef As Telerik.Reporting.TextBox
    Friend WithEvents txtNRef As Telerik.Reporting.TextBox
    Friend WithEvents lbNRef As Telerik.Reporting.TextBox
    Friend WithEvents txtData As Telerik.Reporting.TextBox
    Friend WithEvents lbData As Telerik.Reporting.TextBox
    Friend WithEvents txtAssunto As Telerik.Reporting.TextBox
    Friend WithEvents lbAssunto As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents lblAluno As Telerik.Reporting.TextBox
    Friend WithEvents pnlCabecalho As Telerik.Reporting.Panel
    Friend WithEvents pbLogoEscola As Telerik.Reporting.PictureBox
    Friend WithEvents pbOrgRegulador As Telerik.Reporting.PictureBox
    Friend WithEvents pbHeader As Telerik.Reporting.PictureBox
    Friend WithEvents pnlRodapeTexto As Telerik.Reporting.Panel
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtMorada As Telerik.Reporting.TextBox
    Friend WithEvents txtTelefone As Telerik.Reporting.TextBox
    Friend WithEvents txtFax As Telerik.Reporting.TextBox
    Friend WithEvents txtEMail As Telerik.Reporting.TextBox
    Friend WithEvents txtTimeStamp As Telerik.Reporting.TextBox
    Friend WithEvents pbRodape As Telerik.Reporting.PictureBox
    Friend WithEvents pnlJanela As Telerik.Reporting.Panel
    Friend WithEvents txtEnvelopeBR As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeBL As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeTL As Telerik.Reporting.TextBox
    Friend WithEvents txtEnvelopeTR As Telerik.Reporting.TextBox
    Friend WithEvents htxtMorada As Telerik.Reporting.HtmlTextBox
#End Region
End Class
End Namespace
