Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB234
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"

    Private Sub InitializeComponent()
        Dim Shape1 As Telerik.Reporting.Shape
        Dim Shape2 As Telerik.Reporting.Shape
        Dim Shape3 As Telerik.Reporting.Shape
        Dim Panel2 As Telerik.Reporting.Panel
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Dim ColumnGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim ColumnGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim DetailGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.AtividadesPeriodo1 = New Relatorios.Alunos.AtividadesPeriodo()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.SubReportAtividades = New Telerik.Reporting.SubReport()
        Me.panelLegenda = New Telerik.Reporting.Panel()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBoxObservacoesGlobais = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBoxMedidasApoio = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtTituloRelatorio = New Telerik.Reporting.TextBox()
        Me.lblAnoLetivo = New Telerik.Reporting.TextBox()
        Me.lblCursoRotulo = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.lblTurmaRotulo = New Telerik.Reporting.TextBox()
        Me.lblAlunoRotulo = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.lblNumeroRotulo = New Telerik.Reporting.TextBox()
        Me.txtNumeroAluno = New Telerik.Reporting.TextBox()
        Me.pbFotoAluno = New Telerik.Reporting.PictureBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.HtmlTextBox()
        Me.lblAvaliacaoCurricular = New Telerik.Reporting.TextBox()
        Me.lblDisciplina = New Telerik.Reporting.TextBox()
        Me.lblAulasGrp = New Telerik.Reporting.TextBox()
        Me.lblFaltasGrp = New Telerik.Reporting.TextBox()
        Me.lblAvaliacaoGrp = New Telerik.Reporting.TextBox()
        Me.lblPrevistas = New Telerik.Reporting.TextBox()
        Me.lblDadas = New Telerik.Reporting.TextBox()
        Me.lblAssistidas = New Telerik.Reporting.TextBox()
        Me.lblInjustificadas = New Telerik.Reporting.TextBox()
        Me.lblJustificadas = New Telerik.Reporting.TextBox()
        Me.lblMaterial = New Telerik.Reporting.TextBox()
        Me.lblNota = New Telerik.Reporting.TextBox()
        Me.lblAlinea = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.panelLinhaDisciplina = New Telerik.Reporting.Panel()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.txtPrevistas = New Telerik.Reporting.TextBox()
        Me.txtDadas = New Telerik.Reporting.TextBox()
        Me.txtAssistidas = New Telerik.Reporting.TextBox()
        Me.txtInjustificadas = New Telerik.Reporting.TextBox()
        Me.txtJustificadas = New Telerik.Reporting.TextBox()
        Me.txtMaterial = New Telerik.Reporting.TextBox()
        Me.txtNota = New Telerik.Reporting.TextBox()
        Me.txtAlinea = New Telerik.Reporting.TextBox()
        Me.txtPerfilEspaco = New Telerik.Reporting.TextBox()
        Me.listPerfilDominios = New Telerik.Reporting.List()
        Me.panelPerfilDominio = New Telerik.Reporting.Panel()
        Me.txtPerfilDominio = New Telerik.Reporting.TextBox()
        Me.listPerfilParametros = New Telerik.Reporting.List()
        Me.panelPerfilParametro = New Telerik.Reporting.Panel()
        Me.txtPerfilParametro = New Telerik.Reporting.TextBox()
        Me.txtPerfilNota = New Telerik.Reporting.TextBox()
        Me.htmlPerfilSintese = New Telerik.Reporting.HtmlTextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTransita = New Telerik.Reporting.HtmlTextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Shape1 = New Telerik.Reporting.Shape()
        Shape2 = New Telerik.Reporting.Shape()
        Shape3 = New Telerik.Reporting.Shape()
        Panel2 = New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AtividadesPeriodo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Shape1
        '
        Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5677082538604736R))
        Shape1.Name = "Shape1"
        Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape1.Style.Color = System.Drawing.Color.Navy
        Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Shape2.Name = "Shape2"
        Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape2.Style.Color = System.Drawing.Color.Silver
        Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape3
        '
        Shape3.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0459986925125122R))
        Shape3.Name = "Shape3"
        Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape3.Stretch = True
        Shape3.Style.LineColor = System.Drawing.Color.Silver
        Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel2
        '
        Panel2.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        FormattingRule1.Style.Visible = False
        Panel2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDocente, Me.TextBox3})
        Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.7995996475219727R), Telerik.Reporting.Drawing.Unit.Cm(0.05R))
        Panel2.Name = "Panel2"
        Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.99R))
        Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txtTituloDocente
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        FormattingRule2.Style.Visible = False
        Me.txtTituloDocente.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.02R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.CanGrow = False
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
        Me.txtTituloDocente.Style.Font.Bold = False
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.62R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Assinatura: _________________________  Data: ____/____/______"
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'AtividadesPeriodo1
        '
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAvaliacaoGlobal, Me.panelLegenda, Me.SubReportAtividades})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.GroupFooterSection5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'SubReportAvaliacaoGlobal
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule3.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.010516153648495674R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        instanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = instanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        '
        'panelLegenda
        '
        Me.panelLegenda.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.panelLegenda.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox2})
        Me.panelLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.010516153648495674R), Telerik.Reporting.Drawing.Unit.Cm(0.69999921321868896R))
        Me.panelLegenda.Name = "panelLegenda"
        Me.panelLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.95302391052246R), Telerik.Reporting.Drawing.Unit.Cm(0.70010262727737427R))
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229060173034668R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.798446655273438R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = ""
        '
        'SubReportAtividades
        '
        Me.SubReportAtividades.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.010516153648495674R), Telerik.Reporting.Drawing.Unit.Cm(1.45R))
        Me.SubReportAtividades.Name = "SubReportAtividades"
        instanceReportSource2.ReportDocument = Me.AtividadesPeriodo1
        Me.SubReportAtividades.ReportSource = instanceReportSource2
        Me.SubReportAtividades.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.CanShrink = True
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.15R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBoxObservacoesGlobais, Me.HtmlTextBoxMedidasApoio})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'HtmlTextBoxObservacoesGlobais
        '
        Me.HtmlTextBoxObservacoesGlobais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1R))
        Me.HtmlTextBoxObservacoesGlobais.Name = "HtmlTextBoxObservacoesGlobais"
        Me.HtmlTextBoxObservacoesGlobais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.HtmlTextBoxObservacoesGlobais.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBoxObservacoesGlobais.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBoxObservacoesGlobais.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBoxObservacoesGlobais.Value = ""
        '
        'HtmlTextBoxMedidasApoio
        '
        Me.HtmlTextBoxMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.65R))
        Me.HtmlTextBoxMedidasApoio.Name = "HtmlTextBoxMedidasApoio"
        Me.HtmlTextBoxMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.HtmlTextBoxMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.HtmlTextBoxMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.HtmlTextBoxMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBoxMedidasApoio.Value = ""
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3R)
        Me.GroupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloRelatorio, Me.lblAnoLetivo, Me.lblCursoRotulo, Me.txtCicloEnsino, Me.lblTurmaRotulo, Me.lblAlunoRotulo, Me.txtNomeAluno, Me.lblNumeroRotulo, Me.txtNumeroAluno, Me.pbFotoAluno, Me.txtAnoLetivoPeriodo, Me.txtTurma, Me.lblAvaliacaoCurricular})
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblDisciplina, Me.lblAulasGrp, Me.lblFaltasGrp, Me.lblAvaliacaoGrp, Me.lblPrevistas, Me.lblDadas, Me.lblAssistidas, Me.lblInjustificadas, Me.lblJustificadas, Me.lblMaterial, Me.lblNota, Me.lblAlinea})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'txtTituloRelatorio
        '
        Me.txtTituloRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTituloRelatorio.Name = "txtTituloRelatorio"
        Me.txtTituloRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.300000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.40000008344650269R))
        Me.txtTituloRelatorio.Style.Color = System.Drawing.Color.Navy
        Me.txtTituloRelatorio.Style.Font.Bold = True
        Me.txtTituloRelatorio.Style.Font.Name = "Tahoma"
        Me.txtTituloRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTituloRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTituloRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloRelatorio.Value = ""
        '
        'lblAnoLetivo
        '
        Me.lblAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblAnoLetivo.Name = "lblAnoLetivo"
        Me.lblAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.18000000715255737R))
        Me.lblAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.lblAnoLetivo.Style.Font.Bold = True
        Me.lblAnoLetivo.Style.Font.Name = "Tahoma"
        Me.lblAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.lblAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAnoLetivo.Value = "Ano Letivo"
        '
        'lblCursoRotulo
        '
        Me.lblCursoRotulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.lblCursoRotulo.Name = "lblCursoRotulo"
        Me.lblCursoRotulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblCursoRotulo.Style.Color = System.Drawing.Color.Navy
        Me.lblCursoRotulo.Style.Font.Bold = True
        Me.lblCursoRotulo.Style.Font.Name = "Tahoma"
        Me.lblCursoRotulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblCursoRotulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblCursoRotulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblCursoRotulo.TextWrap = False
        Me.lblCursoRotulo.Value = "Curso:"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.Black
        Me.txtCicloEnsino.Style.Font.Bold = False
        Me.txtCicloEnsino.Style.Font.Name = "Tahoma"
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCicloEnsino.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'lblTurmaRotulo
        '
        Me.lblTurmaRotulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.lblTurmaRotulo.Name = "lblTurmaRotulo"
        Me.lblTurmaRotulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblTurmaRotulo.Style.Color = System.Drawing.Color.Navy
        Me.lblTurmaRotulo.Style.Font.Bold = True
        Me.lblTurmaRotulo.Style.Font.Name = "Tahoma"
        Me.lblTurmaRotulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblTurmaRotulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblTurmaRotulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblTurmaRotulo.TextWrap = False
        Me.lblTurmaRotulo.Value = "Turma:"
        '
        'lblAlunoRotulo
        '
        Me.lblAlunoRotulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.24R))
        Me.lblAlunoRotulo.Name = "lblAlunoRotulo"
        Me.lblAlunoRotulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.lblAlunoRotulo.Style.Color = System.Drawing.Color.Navy
        Me.lblAlunoRotulo.Style.Font.Bold = True
        Me.lblAlunoRotulo.Style.Font.Name = "Tahoma"
        Me.lblAlunoRotulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAlunoRotulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblAlunoRotulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAlunoRotulo.TextWrap = False
        Me.lblAlunoRotulo.Value = "Aluno:"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(1.24R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Bold = False
        Me.txtNomeAluno.Style.Font.Name = "Tahoma"
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeAluno.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'lblNumeroRotulo
        '
        Me.lblNumeroRotulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.15R), Telerik.Reporting.Drawing.Unit.Cm(1.24R))
        Me.lblNumeroRotulo.Name = "lblNumeroRotulo"
        Me.lblNumeroRotulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.05R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.lblNumeroRotulo.Style.Color = System.Drawing.Color.Navy
        Me.lblNumeroRotulo.Style.Font.Bold = True
        Me.lblNumeroRotulo.Style.Font.Name = "Tahoma"
        Me.lblNumeroRotulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblNumeroRotulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblNumeroRotulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNumeroRotulo.TextWrap = False
        Me.lblNumeroRotulo.Value = "N.º:"
        '
        'txtNumeroAluno
        '
        Me.txtNumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.25R), Telerik.Reporting.Drawing.Unit.Cm(1.24R))
        Me.txtNumeroAluno.Name = "txtNumeroAluno"
        Me.txtNumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtNumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNumeroAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNumeroAluno.Style.Font.Bold = False
        Me.txtNumeroAluno.Style.Font.Name = "Tahoma"
        Me.txtNumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNumeroAluno.Value = ""
        '
        'pbFotoAluno
        '
        Me.pbFotoAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbFotoAluno.Name = "pbFotoAluno"
        Me.pbFotoAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.pbFotoAluno.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbFotoAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pbFotoAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.4R), Telerik.Reporting.Drawing.Unit.Cm(0.18000000715255737R))
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.3200000524520874R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Bold = True
        Me.txtAnoLetivoPeriodo.Style.Font.Name = "Tahoma"
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'txtTurma
        '
        Me.txtTurma.CanGrow = False
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.55R), Telerik.Reporting.Drawing.Unit.Cm(0.87R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.txtTurma.Style.Color = System.Drawing.Color.Black
        Me.txtTurma.Style.Font.Name = "Tahoma"
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'lblAvaliacaoCurricular
        '
        Me.lblAvaliacaoCurricular.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.lblAvaliacaoCurricular.Name = "lblAvaliacaoCurricular"
        Me.lblAvaliacaoCurricular.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.lblAvaliacaoCurricular.Style.Color = System.Drawing.Color.Navy
        Me.lblAvaliacaoCurricular.Style.Font.Bold = True
        Me.lblAvaliacaoCurricular.Style.Font.Name = "Tahoma"
        Me.lblAvaliacaoCurricular.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.lblAvaliacaoCurricular.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblAvaliacaoCurricular.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAvaliacaoCurricular.Value = "Avaliação Curricular"
        '
        'lblDisciplina
        '
        Me.lblDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblDisciplina.Name = "lblDisciplina"
        Me.lblDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.7R))
        Me.lblDisciplina.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblDisciplina.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblDisciplina.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDisciplina.Style.Color = System.Drawing.Color.Navy
        Me.lblDisciplina.Style.Font.Bold = True
        Me.lblDisciplina.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblDisciplina.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.lblDisciplina.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.lblDisciplina.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDisciplina.Value = "Disciplina"
        '
        'lblAulasGrp
        '
        Me.lblAulasGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblAulasGrp.Name = "lblAulasGrp"
        Me.lblAulasGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAulasGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAulasGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAulasGrp.Style.BorderColor.Left = System.Drawing.Color.White
        Me.lblAulasGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblAulasGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblAulasGrp.Style.Font.Bold = True
        Me.lblAulasGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAulasGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAulasGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAulasGrp.Value = "Aulas"
        '
        'lblFaltasGrp
        '
        Me.lblFaltasGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblFaltasGrp.Name = "lblFaltasGrp"
        Me.lblFaltasGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2000000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblFaltasGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblFaltasGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblFaltasGrp.Style.BorderColor.Left = System.Drawing.Color.White
        Me.lblFaltasGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblFaltasGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblFaltasGrp.Style.Font.Bold = True
        Me.lblFaltasGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblFaltasGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblFaltasGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblFaltasGrp.Value = "Faltas"
        '
        'lblAvaliacaoGrp
        '
        Me.lblAvaliacaoGrp.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.lblAvaliacaoGrp.Name = "lblAvaliacaoGrp"
        Me.lblAvaliacaoGrp.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3799999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAvaliacaoGrp.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblAvaliacaoGrp.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAvaliacaoGrp.Style.BorderColor.Left = System.Drawing.Color.White
        Me.lblAvaliacaoGrp.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblAvaliacaoGrp.Style.Color = System.Drawing.Color.Navy
        Me.lblAvaliacaoGrp.Style.Font.Bold = True
        Me.lblAvaliacaoGrp.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.lblAvaliacaoGrp.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAvaliacaoGrp.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAvaliacaoGrp.Value = "Avaliação"
        '
        'lblPrevistas
        '
        Me.lblPrevistas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblPrevistas.Name = "lblPrevistas"
        Me.lblPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblPrevistas.Style.Color = System.Drawing.Color.Navy
        Me.lblPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblPrevistas.Value = "Previstas"
        '
        'lblDadas
        '
        Me.lblDadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1999999999999993R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblDadas.Name = "lblDadas"
        Me.lblDadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblDadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblDadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblDadas.Style.Color = System.Drawing.Color.Navy
        Me.lblDadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblDadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblDadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblDadas.Value = "Dadas"
        '
        'lblAssistidas
        '
        Me.lblAssistidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8000000000000007R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAssistidas.Name = "lblAssistidas"
        Me.lblAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblAssistidas.Style.Color = System.Drawing.Color.Navy
        Me.lblAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAssistidas.Value = "Assistidas"
        '
        'lblInjustificadas
        '
        Me.lblInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblInjustificadas.Name = "lblInjustificadas"
        Me.lblInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblInjustificadas.Style.Color = System.Drawing.Color.Navy
        Me.lblInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblInjustificadas.Value = "Inj."
        '
        'lblJustificadas
        '
        Me.lblJustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblJustificadas.Name = "lblJustificadas"
        Me.lblJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblJustificadas.Style.Color = System.Drawing.Color.Navy
        Me.lblJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblJustificadas.Value = "Just."
        '
        'lblMaterial
        '
        Me.lblMaterial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblMaterial.Name = "lblMaterial"
        Me.lblMaterial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblMaterial.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblMaterial.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblMaterial.Style.Color = System.Drawing.Color.Navy
        Me.lblMaterial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblMaterial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblMaterial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblMaterial.Value = "Material"
        '
        'lblNota
        '
        Me.lblNota.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblNota.Name = "lblNota"
        Me.lblNota.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblNota.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblNota.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblNota.Style.Color = System.Drawing.Color.Navy
        Me.lblNota.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblNota.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNota.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNota.Value = "Nota"
        '
        'lblAlinea
        '
        Me.lblAlinea.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAlinea.Name = "lblAlinea"
        Me.lblAlinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1799999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        Me.lblAlinea.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblAlinea.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.lblAlinea.Style.Color = System.Drawing.Color.Navy
        Me.lblAlinea.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.5R)
        Me.lblAlinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblAlinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblAlinea.Value = "Alínea"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.CanShrink = True
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.86R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panelLinhaDisciplina, Me.listPerfilDominios, Me.txtPerfilEspaco})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = False
        '
        'panelLinhaDisciplina
        '
        Me.panelLinhaDisciplina.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDisc1, Me.txtPrevistas, Me.txtDadas, Me.txtAssistidas, Me.txtInjustificadas, Me.txtJustificadas, Me.txtMaterial, Me.txtNota, Me.txtAlinea})
        Me.panelLinhaDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.panelLinhaDisciplina.Name = "panelLinhaDisciplina"
        Me.panelLinhaDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrevistas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtDadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtAssistidas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtInjustificadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtJustificadas.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtMaterial.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtNota.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        Me.txtAlinea.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
        '
        'txtDisc1
        '
        Me.txtDisc1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc1.Style.Font.Bold = True
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1.Value = "= Fields.Data.Disc1"
        '
        'txtPrevistas
        '
        Me.txtPrevistas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.5999999999999996R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtPrevistas.Name = "txtPrevistas"
        Me.txtPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtPrevistas.Style.Color = System.Drawing.Color.Black
        Me.txtPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrevistas.Value = "= IIf(Fields.Data.APrevistas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.A" & _
            "Previstas)"
        '
        'txtDadas
        '
        Me.txtDadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.1999999999999993R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtDadas.Name = "txtDadas"
        Me.txtDadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtDadas.Style.Color = System.Drawing.Color.Black
        Me.txtDadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDadas.Value = "= IIf(Fields.Data.ADadas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.ADadas)"
        '
        'txtAssistidas
        '
        Me.txtAssistidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8000000000000007R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtAssistidas.Name = "txtAssistidas"
        Me.txtAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6000000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtAssistidas.Style.Color = System.Drawing.Color.Black
        Me.txtAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAssistidas.Value = "= IIf(Fields.Data.AAssistidas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.A" & _
            "Assistidas)"
        '
        'txtInjustificadas
        '
        Me.txtInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.4R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtInjustificadas.Name = "txtInjustificadas"
        Me.txtInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtInjustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtInjustificadas.Value = "= IIf(Fields.Data.FInjustificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields" & _
            ".Data.FInjustificadas)"
        '
        'txtJustificadas
        '
        Me.txtJustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtJustificadas.Name = "txtJustificadas"
        Me.txtJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtJustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtJustificadas.Value = "= IIf(Fields.Data.FJustificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Da" & _
            "ta.FJustificadas)"
        '
        'txtMaterial
        '
        Me.txtMaterial.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtMaterial.Name = "txtMaterial"
        Me.txtMaterial.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMaterial.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMaterial.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtMaterial.Style.Color = System.Drawing.Color.Black
        Me.txtMaterial.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMaterial.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMaterial.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMaterial.Value = "= IIf(Fields.Data.FMaterial = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.FMa" & _
            "terial)"
        '
        'txtNota
        '
        Me.txtNota.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.6R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNota.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNota.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtNota.Style.Color = System.Drawing.Color.Navy
        Me.txtNota.Style.Font.Bold = True
        Me.txtNota.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNota.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNota.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNota.Value = "= IIf(Fields.Data.Classif_Disc = """", Fields.Conf.ValorSePDAFaltasZero, Fields.Da" & _
            "ta.Classif_Disc)"
        '
        'txtAlinea
        '
        Me.txtAlinea.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800000000000001R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtAlinea.Name = "txtAlinea"
        Me.txtAlinea.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1799999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAlinea.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAlinea.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.txtAlinea.Style.Color = System.Drawing.Color.Black
        Me.txtAlinea.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAlinea.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAlinea.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAlinea.Value = "= IIf(Fields.Data.Alinea = """", Fields.Conf.ValorSePDAFaltasZero, Fields.Data.Al" & _
            "inea)"
        '
        'txtPerfilEspaco
        '
        Me.txtPerfilEspaco.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.Data.TemPerfil"))
        Me.txtPerfilEspaco.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5099999999999998R))
        Me.txtPerfilEspaco.Name = "txtPerfilEspaco"
        Me.txtPerfilEspaco.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(0.35R))
        '
        'listPerfilDominios
        '
        Me.listPerfilDominios.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Data.PerfilDominios"))
        Me.listPerfilDominios.Bindings.Add(New Telerik.Reporting.Binding("Visible", "= Fields.Data.TemPerfil"))
        Me.listPerfilDominios.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(18.98R)))
        Me.listPerfilDominios.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.listPerfilDominios.Body.SetCellContent(0, 0, Me.panelPerfilDominio)
        ColumnGroup1.Name = "ColumnGroup"
        Me.listPerfilDominios.ColumnGroups.Add(ColumnGroup1)
        Me.listPerfilDominios.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panelPerfilDominio})
        Me.listPerfilDominios.KeepTogether = False
        Me.listPerfilDominios.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.51000000000000001R))
        Me.listPerfilDominios.Name = "listPerfilDominios"
        DetailGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup1.Name = "DetailGroup"
        Me.listPerfilDominios.RowGroups.Add(DetailGroup1)
        Me.listPerfilDominios.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'panelPerfilDominio
        '
        Me.panelPerfilDominio.CanShrink = True
        Me.panelPerfilDominio.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPerfilDominio, Me.listPerfilParametros})
        Me.panelPerfilDominio.Name = "panelPerfilDominio"
        Me.panelPerfilDominio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        '
        'txtPerfilDominio
        '
        Me.txtPerfilDominio.CanShrink = True
        Me.txtPerfilDominio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.15R))
        Me.txtPerfilDominio.Name = "txtPerfilDominio"
        Me.txtPerfilDominio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtPerfilDominio.Style.Color = System.Drawing.Color.Navy
        Me.txtPerfilDominio.Style.Font.Bold = True
        Me.txtPerfilDominio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPerfilDominio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPerfilDominio.Value = "= Fields.Dominio"
        '
        'listPerfilParametros
        '
        Me.listPerfilParametros.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Parametros"))
        Me.listPerfilParametros.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(18.98R)))
        Me.listPerfilParametros.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.45R)))
        Me.listPerfilParametros.Body.SetCellContent(0, 0, Me.panelPerfilParametro)
        ColumnGroup2.Name = "ColumnGroup"
        Me.listPerfilParametros.ColumnGroups.Add(ColumnGroup2)
        Me.listPerfilParametros.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panelPerfilParametro})
        Me.listPerfilParametros.KeepTogether = False
        Me.listPerfilParametros.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.55000000000000004R))
        Me.listPerfilParametros.Name = "listPerfilParametros"
        DetailGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        DetailGroup2.Name = "DetailGroup"
        Me.listPerfilParametros.RowGroups.Add(DetailGroup2)
        Me.listPerfilParametros.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(1.45R))
        '
        'panelPerfilParametro
        '
        Me.panelPerfilParametro.CanShrink = True
        Me.panelPerfilParametro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtPerfilParametro, Me.txtPerfilNota, Me.htmlPerfilSintese})
        Me.panelPerfilParametro.Name = "panelPerfilParametro"
        Me.panelPerfilParametro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(1.45R))
        '
        'txtPerfilParametro
        '
        Me.txtPerfilParametro.CanShrink = True
        Me.txtPerfilParametro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.15R))
        Me.txtPerfilParametro.Name = "txtPerfilParametro"
        Me.txtPerfilParametro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.98R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtPerfilParametro.Style.Color = System.Drawing.Color.Black
        Me.txtPerfilParametro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.txtPerfilParametro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPerfilParametro.Value = "= Fields.Parametro"
        '
        'txtPerfilNota
        '
        Me.txtPerfilNota.CanShrink = True
        Me.txtPerfilNota.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.98R), Telerik.Reporting.Drawing.Unit.Cm(0.15R))
        Me.txtPerfilNota.Name = "txtPerfilNota"
        Me.txtPerfilNota.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4R))
        Me.txtPerfilNota.Style.Color = System.Drawing.Color.Black
        Me.txtPerfilNota.Style.Font.Bold = True
        Me.txtPerfilNota.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.txtPerfilNota.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtPerfilNota.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPerfilNota.Value = "= Fields.Nota"
        '
        'htmlPerfilSintese
        '
        Me.htmlPerfilSintese.CanGrow = True
        Me.htmlPerfilSintese.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.55R))
        Me.htmlPerfilSintese.Name = "htmlPerfilSintese"
        Me.htmlPerfilSintese.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.htmlPerfilSintese.Style.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.htmlPerfilSintese.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.htmlPerfilSintese.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.htmlPerfilSintese.Style.Color = System.Drawing.Color.Black
        Me.htmlPerfilSintese.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.5R)
        Me.htmlPerfilSintese.Style.Padding.Bottom = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.htmlPerfilSintese.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(3.0R)
        Me.htmlPerfilSintese.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.htmlPerfilSintese.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.htmlPerfilSintese.Value = "= Fields.SinteseHtml"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Shape1, Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.detail.Name = "detail"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB234.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.ReportFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9457991719245911R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTransita})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTransita
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.1999993622303009R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Name = "Tahoma"
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Shape3, Panel2, Me.TextBox111, Me.txt_Impressao})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.PrintOnFirstPage = True
        Me.pageFooterSection1.PrintOnLastPage = True
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9810388088226318R), Telerik.Reporting.Drawing.Unit.Cm(1.1784917116165161R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999597549438477R), Telerik.Reporting.Drawing.Unit.Cm(0.70030033588409424R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.TextWrap = False
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.1784905195236206R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9808385372161865R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.TextWrap = False
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.8808355331420898R), Telerik.Reporting.Drawing.Unit.Cm(1.9788929224014282R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(1.5786913633346558R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9808399677276611R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(1.1784907579421997R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        Me.txtTelfEscola.Value = ""
        '
        'TextBox111
        '
        Me.TextBox111.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox111.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9788929224014282R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000033378601074R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "= Now()"
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txt_Impressao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9788919687271118R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9997998476028442R), Telerik.Reporting.Drawing.Unit.Cm(0.40000089003013611R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'EB234
        '
        Me.DataSource = Me.ObjectDataSource1
        Group5.GroupFooter = Me.GroupFooterSection5
        Group5.GroupHeader = Me.GroupHeaderSection5
        Group5.Name = "Group5"
        Group4.GroupFooter = Me.GroupFooterSection4
        Group4.GroupHeader = Me.GroupHeaderSection4
        Group4.Name = "Group4"
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Group2.GroupHeader = Me.GroupHeaderSection2
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Data.Disc1"))
        Group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Group2.Name = "Group2"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group5, Group4, Group1, Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "EB234"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AtividadesPeriodo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
End Namespace
