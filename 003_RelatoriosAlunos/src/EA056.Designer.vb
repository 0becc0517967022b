Namespace Relatorios.Alunos
Partial Class EA056
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim myParametroAvaliacao As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim panelDocente As Telerik.Reporting.Panel
        Dim panelEncarregado As Telerik.Reporting.Panel
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New ParametroAvaliacao()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtNivel = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtNProcesso = New Telerik.Reporting.TextBox()
        Me.lblNumeroAluno = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        panelDocente = New Telerik.Reporting.Panel()
        panelEncarregado = New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'panelDocente
        '
        panelDocente.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule1.Style.Visible = False
        panelDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        panelDocente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDocente, Me.TextBox58})
        panelDocente.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999949336051941R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(-1.6821754655893528E-08R), Telerik.Reporting.Drawing.Unit))
        panelDocente.Name = "Panel2"
        panelDocente.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.0000009536743164R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0002017021179199R), Telerik.Reporting.Drawing.Unit))
        panelDocente.Style.BorderColor.Default = System.Drawing.Color.Silver
        panelDocente.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.9499311447143555R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50020092725753784R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.9499306678771973R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Data: _____/_____/_____"
        '
        'panelEncarregado
        '
        panelEncarregado.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Right Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule10.Style.Visible = False
        panelEncarregado.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        panelEncarregado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox59})
        panelEncarregado.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.7987470626831055R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(-1.6821754655893528E-08R), Telerik.Reporting.Drawing.Unit))
        panelEncarregado.Name = "Panel3"
        panelEncarregado.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0002017021179199R), Telerik.Reporting.Drawing.Unit))
        panelEncarregado.Style.BorderColor.Default = System.Drawing.Color.Silver
        panelEncarregado.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4998004138469696R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "O(A) Encarregado(a) de Educação: _________________________"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.4998004436492920R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50020092725753784R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Data: _____/_____/_____"
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5347048044204712R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAvaliacaoGlobal, Me.txtTransita})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'SubReportAvaliacaoGlobal
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule11.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.13470323383808136R), Telerik.Reporting.Drawing.Unit))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        myParametroAvaliacao.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = myParametroAvaliacao
        Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R), Telerik.Reporting.Drawing.Unit))
        '
        'txtTransita
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule12.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.86138153076171875R), Telerik.Reporting.Drawing.Unit))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R), Telerik.Reporting.Drawing.Unit))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1500000953674316R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNivel, Me.TextBox15, Me.txtNProcesso, Me.lblNumeroAluno, Me.txtAnoLetivoPeriodo, Me.TextBox10, Me.txtNomeAluno, Me.htmlTurma})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox7
        '
        Me.TextBox7.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.064785957336426R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.9350123405456543R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "REGISTO DE AVALIAÇÃO"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtCicloEnsino.CanShrink = False
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.0645847320556641R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R), Telerik.Reporting.Drawing.Unit))
        Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCicloEnsino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtNivel
        '
        Me.txtNivel.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.631458282470703R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5853085517883301R), Telerik.Reporting.Drawing.Unit))
        Me.txtNivel.Name = "txtNivel"
        Me.txtNivel.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.3685407638549805R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.txtNivel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNivel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNivel.Style.Color = System.Drawing.Color.Black
        Me.txtNivel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNivel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNivel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.509374618530273R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5853085517883301R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.1000003814697266R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Nível/ Ano"
        '
        'txtNProcesso
        '
        Me.txtNProcesso.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.0643749237060547R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5853085517883301R), Telerik.Reporting.Drawing.Unit))
        Me.txtNProcesso.Name = "txtNProcesso"
        Me.txtNProcesso.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.4447994232177734R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.txtNProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'lblNumeroAluno
        '
        Me.lblNumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9422914981842041R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5853085517883301R), Telerik.Reporting.Drawing.Unit))
        Me.lblNumeroAluno.Name = "lblNumeroAluno"
        Me.lblNumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.lblNumeroAluno.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.lblNumeroAluno.Style.Color = System.Drawing.Color.Navy
        Me.lblNumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblNumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNumeroAluno.Value = "Nº Processo"
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.CanGrow = False
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.79155778884887695R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoLetivoPeriodo.Multiline = True
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.6975171566009521R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.79355025291442871R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9422914981842041R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.79155778884887695R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.0643749237060547R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.79155778884887695R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.935625076293945R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'htmlTurma
        '
        Me.htmlTurma.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5853080749511719R), Telerik.Reporting.Drawing.Unit))
        Me.htmlTurma.Name = "htmlTurma"
        Me.htmlTurma.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.6974174976348877R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000071525573730R), Telerik.Reporting.Drawing.Unit))
        Me.htmlTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.htmlTurma.Style.Color = System.Drawing.Color.Navy
        Me.htmlTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.htmlTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.htmlTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.71759808063507080R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlineas})
        Me.GroupFooterSection5.KeepTogether = False
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.GroupFooterSection5.Style.BackgroundColor = System.Drawing.Color.White
        '
        'txtAlineas
        '
        Me.txtAlineas.Angle = 0.0R
        Me.txtAlineas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.txtAlineas.Name = "txtAlineas"
        Me.txtAlineas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.973541259765625R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.47229194641113281R), Telerik.Reporting.Drawing.Unit))
        Me.txtAlineas.Style.Color = System.Drawing.Color.Black
        Me.txtAlineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAlineas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2175986766815186R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.TextBox62, Me.txtMedidasApoio, Me.txtApreciacaoGlobal})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        Me.GroupFooterSection4.Style.BackgroundColor = System.Drawing.Color.White
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.21759869158267975R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Italic = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "MEDIDAS DE APOIO"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.7175996303558350R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Italic = True
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "APRECIAÇÃO GLOBAL"
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.71779853105545044R), Telerik.Reporting.Drawing.Unit))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.95604133605957R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.75042819976806641R), Telerik.Reporting.Drawing.Unit))
        Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMedidasApoio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMedidasApoio.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.2177994251251221R), Telerik.Reporting.Drawing.Unit))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.9424991607666R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.81791758537292480R), Telerik.Reporting.Drawing.Unit))
        Me.txtApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtApreciacaoGlobal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
        Me.txtApreciacaoGlobal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtApreciacaoGlobal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtApreciacaoGlobal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.25000116229057312R)
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupHeaderSection4.PrintOnEveryPage = True
        Me.GroupHeaderSection4.Style.Visible = False
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.18759813904762268R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox22})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(15.567489624023438R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.4325113296508789R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Faltas"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(12.3263950347900391R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.1548609733581543R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "Aulas"
        '
        'GroupFooterSection3
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.Data.SinteseDescritiva", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule2.Style.Visible = False
        Me.GroupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5001003146171570R)
        Me.GroupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupFooterSection3.KeepTogether = False
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.GroupFooterSection3.Style.BackgroundColor = System.Drawing.Color.White
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.95604133605957R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""color: #000080"">Síntese Descritiva:</span><span style=""color: #808080" &
    """> {Fields.Data.SinteseDescritiva}</span>"
        '
        'GroupHeaderSection3
        '
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.69999933242797852R)
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox28, Me.TextBox26, Me.TextBox30, Me.TextBox8, Me.TextBox33, Me.TextBox16, Me.TextBox18, Me.TextBox17, Me.TextBox21, Me.TextBox20, Me.TextBox38, Me.TextBox19, Me.TextBox34, Me.TextBox35, Me.TextBox1, Me.TextBox2})
        Me.GroupHeaderSection3.KeepTogether = True
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.GroupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.None
        Me.GroupHeaderSection3.PrintOnEveryPage = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.6189517974853516R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Data.Disciplina"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.7572984695434570R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.80000001192092896R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "CF"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(10.557498931884766R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= Fields.Data.Avaliacao_Qualitativa"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(12.345803260803223R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.38354733586311340R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "P"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(12.743306159973145R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= IIf(Fields.Data.A_Previstas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data." &
    "A_Previstas) "
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.406393051147461R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.38354733586311340R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "D"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.793718338012695R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "= IIf( Fields.Data.A_Dadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.A_Da" &
    "das) "
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.443927764892578R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.38354733586311340R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "A"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.831275939941406R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= IIf(Fields.Data.A_Assistidas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data" &
    ".A_Assistidas)  "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(15.567488670349121R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.38354733586311340R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "J"
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(15.968155860900879R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.69979989528656006R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "= IIf(Fields.Data.F_Justificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Da" &
    "ta.F_Justificadas)   "
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.700002670288086R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.38354733586311340R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "I"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(17.117715835571289R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= IIf(Fields.Data.F_Injustificadas = 0,Fields.Conf.ValorSePDAFaltasZero,   Field" &
    "s.Data.F_Injustificadas)  "
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(17.785562515258789R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.53384822607040405R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "T"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.349998474121094R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099999584257602692R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= IIf(Fields.Data.F_Total = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.F_To" &
    "tal)   "
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.2000007629394531R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099998198449611664R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.41458261013031006R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= IIf(Fields.Data.Grau = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.Grau) "
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.7145843505859375R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.099998198449611664R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.47208923101425171R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "G"
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058060R)
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'GroupHeaderSection2
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule3.Style.BackgroundColor = System.Drawing.SystemColors.WindowText
        formattingRule3.Style.Visible = False
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Data.TemDominio", Telerik.Reporting.FilterOperator.Equal, "false"))
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.White
        formattingRule4.Style.Visible = False
        Me.GroupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46, Me.TextBox37})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.Style.BackgroundColor = System.Drawing.Color.White
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.082300364971160889R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.270000457763672R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.Data.Dominio"
        '
        'TextBox37
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraNotaDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule5.Style.Visible = False
        Me.TextBox37.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.299999237060547R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.082300364971160889R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.6700000762939453R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= Fields.Data.Class_Dominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.7000002861022949R), Telerik.Reporting.Drawing.Unit))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5677084922790527R), Telerik.Reporting.Drawing.Unit))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = '' And Fields.Data" &
    ".Classificacao = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule6.Style.Visible = False
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule7.Style.Visible = False
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = '', True, Fa" &
    "lse)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule8.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6, formattingRule7, formattingRule8})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.58230054378509521R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.White
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.721151351928711R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.51876676082611084R), Telerik.Reporting.Drawing.Unit))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.039865337312221527R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.760135650634766R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.800201416015625R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.8899998664855957R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.TextWrap = False
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6633999347686768R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, panelDocente, Me.Shape3, panelEncarregado, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5002005100250244R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.3783116340637207R), Telerik.Reporting.Drawing.Unit))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.999598503112793R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.62399291992187500R), Telerik.Reporting.Drawing.Unit))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0012531534302979708R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.3630024194717407R), Telerik.Reporting.Drawing.Unit))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4987466335296631R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.CanShrink = True
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.9814519882202148R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1633992195129395R), Telerik.Reporting.Drawing.Unit))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.0010490417480469R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.CanShrink = False
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.7632019519805908R), Telerik.Reporting.Drawing.Unit))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5000002384185791R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.3630024194717407R), Telerik.Reporting.Drawing.Unit))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5000004768371582R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape3
        '
        Me.Shape3.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.1352945566177368R), Telerik.Reporting.Drawing.Unit))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.998746871948242R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.22750979661941528R), Telerik.Reporting.Drawing.Unit))
        Me.Shape3.Stretch = True
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        Me.Shape3.Style.LineColor = System.Drawing.Color.Silver
        '
        'TextBox66
        '
        Me.TextBox66.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1633992195129395R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox164.Format = "{0:G}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.0002002716064453R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1633992195129395R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(6.6187515258789062R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EA056.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6999998092651367R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigoPostal, Me.txtLocalidade, Me.txtMorada, Me.txtEncEducacao, Me.TextBox27})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(4.0999999046325684R), Telerik.Reporting.Drawing.Unit))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.6997992992401123R), Telerik.Reporting.Drawing.Unit))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtLocalidade.Style.Color = System.Drawing.Color.Black
        Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtMorada
        '
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2995991706848145R), Telerik.Reporting.Drawing.Unit))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtMorada.Style.Color = System.Drawing.Color.Black
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.8993988037109375R), Telerik.Reporting.Drawing.Unit))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtEncEducacao.Style.Color = System.Drawing.Color.Black
        Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.3991987705230713R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.4997978210449219R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Exmo(s) Senhor(es)"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30000111460685730R)
        Me.ReportFooterSection1.KeepTogether = False
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.ReportFooterSection1.Style.Visible = False
        '
        'EA056
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.GroupFooterSection1
        group1.GroupHeader = Me.GroupHeaderSection1
        group1.Name = "Group1"
        group2.GroupFooter = Me.GroupFooterSection5
        group2.GroupHeader = Me.GroupHeaderSection5
        group2.Name = "Group5"
        group3.GroupFooter = Me.GroupFooterSection4
        group3.GroupHeader = Me.GroupHeaderSection4
        group3.Name = "Group4"
        group4.GroupFooter = Me.groupFooterSection
        group4.GroupHeader = Me.groupHeaderSection
        group4.Name = "group"
        group5.GroupFooter = Me.GroupFooterSection3
        group5.GroupHeader = Me.GroupHeaderSection3
        group5.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disciplina"))
        group5.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        group5.Name = "Group3"
        group6.GroupFooter = Me.GroupFooterSection2
        group6.GroupHeader = Me.GroupHeaderSection2
        group6.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        group6.Name = "Group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2, group3, group4, group5, group6})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.groupHeaderSection, Me.groupFooterSection, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB056"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(CType(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
