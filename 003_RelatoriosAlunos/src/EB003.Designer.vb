Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Class EB003
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As FormattingRule = New FormattingRule()
        Dim FormattingRule2, FormattingRule3, FormattingRule4 As FormattingRule
        Dim FormattingRule5 As FormattingRule = New FormattingRule()
        Dim FormattingRule6 As FormattingRule = New FormattingRule()
        Dim FormattingRule7 As FormattingRule = New FormattingRule()
        Dim FormattingRule8 As FormattingRule = New FormattingRule()
        Dim FormattingRule9, FormattingRule10, FormattingRule11, FormattingRule12 As FormattingRule
        Dim GroupLegenda, GroupObservacoes, GroupAluno, GroupDisciplina, GroupDominio As Telerik.Reporting.Group
        Dim InstanceReportSource1 As InstanceReportSource = New InstanceReportSource()
        FormattingRule9 = New FormattingRule()
        FormattingRule10 = New FormattingRule()
        FormattingRule11 = New FormattingRule()
        FormattingRule12 = New FormattingRule()
        FormattingRule2 = New FormattingRule()
        FormattingRule3 = New FormattingRule()
        FormattingRule4 = New FormattingRule()
        GroupLegenda = New Telerik.Reporting.Group()
        GroupObservacoes = New Telerik.Reporting.Group()
        GroupAluno = New Telerik.Reporting.Group()
        GroupDisciplina = New Telerik.Reporting.Group()
        GroupDominio = New Telerik.Reporting.Group()
        Dim Panel2, Panel3 As Telerik.Reporting.Panel
        Dim Shape1, Shape2, Shape3 As Telerik.Reporting.Shape
        Dim StyleRule1 As StyleRule = New StyleRule()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New ParametroAvaliacao()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.panelLegenda = New Telerik.Reporting.Panel()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.lblMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.lblApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTransita = New Telerik.Reporting.TextBox()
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
        Panel3 = New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Shape1
        '
        Shape1.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.5677082538604736R))
        Shape1.Name = "Shape1"
        Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape1.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape1.Style.Color = System.Drawing.Color.Navy
        Shape1.Style.LineWidth = Unit.Point(1.5R)
        '
        'Shape2
        '
        Shape2.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.6999998092651367R))
        Shape2.Name = "Shape2"
        Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape2.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape2.Style.Color = System.Drawing.Color.Silver
        Shape2.Style.LineWidth = Unit.Point(1.0R)
        '
        'Shape3
        '
        Shape3.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left Or AnchoringStyles.Right
        Shape3.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.0459986925125122R))
        Shape3.Name = "Shape3"
        Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape3.Size = New SizeU(Unit.Cm(18.999996185302734R), Unit.Cm(0.13229165971279144R))
        Shape3.Stretch = True
        Shape3.Style.LineColor = System.Drawing.Color.Silver
        Shape3.Style.LineWidth = Unit.Point(0.5R)
        '
        'Panel2
        '
        Panel2.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        FormattingRule1.Filters.Add(New Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule1.Style.Visible = False
        Panel2.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule1})
        Panel2.Items.AddRange(New ReportItemBase() {Me.txtTituloDocente, Me.TextBox3})
        Panel2.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.14609894156455994R))
        Panel2.Name = "Panel2"
        Panel2.Size = New SizeU(Unit.Cm(9.0R), Unit.Cm(0.8002007603645325R))
        Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel2.Style.BorderStyle.Default = BorderType.Double
        '
        'txtTituloDocente
        '
        FormattingRule5.Filters.Add(New Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule5.Style.Visible = False
        Me.txtTituloDocente.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule5})
        Me.txtTituloDocente.Location = New PointU(Unit.Cm(0.4999999403953552R), Unit.Cm(0R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New SizeU(Unit.Cm(8.100000381469727R), Unit.Cm(0.4000002145767212R))
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
        Me.txtTituloDocente.Style.Font.Bold = False
        Me.txtTituloDocente.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule5})
        Me.TextBox3.Location = New PointU(Unit.Cm(0.4999999403953552R), Unit.Cm(0.40020057559013367R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New SizeU(Unit.Cm(8.100000381469727R), Unit.Cm(0.4000002145767212R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Black
        Me.TextBox3.Style.Font.Bold = False
        Me.TextBox3.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox3.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox3.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox3.Value = "Data: _____/_____/_____"
        '
        'Panel3
        '
        Panel3.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Right
        FormattingRule6.Filters.Add(New Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule6.Style.Visible = False
        Panel3.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule6})
        Panel3.Items.AddRange(New ReportItemBase() {Me.TextBox44, Me.TextBox45})
        Panel3.Location = New PointU(Unit.Cm(9.799599647521973R), Unit.Cm(0.14599880576133728R))
        Panel3.Name = "Panel3"
        Panel3.Size = New SizeU(Unit.Cm(9.100000381469727R), Unit.Cm(0.8002013564109802R))
        Panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel3.Style.BorderStyle.Default = BorderType.Double
        '
        'TextBox44
        '
        FormattingRule7.Filters.Add(New Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule7.Style.Visible = False
        Me.TextBox44.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule7})
        Me.TextBox44.Location = New PointU(Unit.Cm(0.3004004657268524R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New SizeU(Unit.Cm(8.499998092651367R), Unit.Cm(0.39999914169311523R))
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Bold = False
        Me.TextBox44.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox44.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox44.Value = "O(A) Encarregado(a) de Educação: _______________________________"
        '
        'TextBox45
        '
        Me.TextBox45.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule5})
        Me.TextBox45.Location = New PointU(Unit.Cm(0.3004004657268524R), Unit.Cm(0.40020057559013367R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New SizeU(Unit.Cm(8.499998092651367R), Unit.Cm(0.4000002145767212R))
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Bold = False
        Me.TextBox45.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox45.Value = "Data: _____/_____/_____"
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Unit.Cm(1.5R)
        Me.GroupFooterSection5.Items.AddRange(New ReportItemBase() {Me.SubReportAvaliacaoGlobal, Me.panelLegenda})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.GroupFooterSection5.Style.BorderStyle.Default = BorderType.Solid
        '
        'SubReportAvaliacaoGlobal
        '
        FormattingRule8.Filters.Add(New Filter("= Fields.Conf.MostraAvaliacaoGlobal", FilterOperator.Equal, "False"))
        FormattingRule8.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule8})
        Me.SubReportAvaliacaoGlobal.Location = New PointU(Unit.Cm(0.010516153648495674R), Unit.Cm(0.00010012308484874666R))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        InstanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = InstanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New SizeU(Unit.Cm(18.989582061767578R), Unit.Cm(0.599999725818634R))
        '
        'panelLegenda
        '
        Me.panelLegenda.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        Me.panelLegenda.Items.AddRange(New ReportItemBase() {Me.HtmlTextBox2})
        Me.panelLegenda.Location = New PointU(Unit.Cm(0.010516153648495674R), Unit.Cm(0.699999213218689R))
        Me.panelLegenda.Name = "panelLegenda"
        Me.panelLegenda.Size = New SizeU(Unit.Cm(18.95302391052246R), Unit.Cm(0.7001026272773743R))
        Me.panelLegenda.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.panelLegenda.Style.BorderStyle.Default = BorderType.Double
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.13229060173034668R))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New SizeU(Unit.Cm(18.798446655273438R), Unit.Cm(0.49999961256980896R))
        Me.HtmlTextBox2.Style.Font.Size = Unit.Point(7.0R)
        Me.HtmlTextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.HtmlTextBox2.Value = ""
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Unit.Cm(0.19999994337558746R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Unit.Cm(3.082692861557007R)
        Me.GroupFooterSection4.Items.AddRange(New ReportItemBase() {Me.lblMedidasApoio, Me.txtApreciacaoGlobal, Me.txtMedidasApoio, Me.lblApreciacaoGlobal})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'lblMedidasApoio
        '
        Me.lblMedidasApoio.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(0.18269233405590057R))
        Me.lblMedidasApoio.Name = "lblMedidasApoio"
        Me.lblMedidasApoio.Size = New SizeU(Unit.Cm(3.9792749881744385R), Unit.Cm(0.4997994899749756R))
        Me.lblMedidasApoio.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblMedidasApoio.Style.BorderStyle.Default = BorderType.Double
        Me.lblMedidasApoio.Style.Color = System.Drawing.Color.Navy
        Me.lblMedidasApoio.Style.Font.Bold = False
        Me.lblMedidasApoio.Style.Font.Italic = True
        Me.lblMedidasApoio.Style.Font.Size = Unit.Point(8.0R)
        Me.lblMedidasApoio.Style.TextAlign = HorizontalAlign.Center
        Me.lblMedidasApoio.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblMedidasApoio.Value = "MEDIDAS DE APOIO"
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(2.1854004859924316R))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.6399999856948853R))
        Me.txtApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtApreciacaoGlobal.Style.BorderStyle.Default = BorderType.Solid
        Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
        Me.txtApreciacaoGlobal.Style.Font.Bold = False
        Me.txtApreciacaoGlobal.Style.Font.Size = Unit.Point(10.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Left = Unit.Point(5.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Top = Unit.Cm(0.10000000149011612R)
        Me.txtApreciacaoGlobal.Style.TextAlign = HorizontalAlign.Left
        Me.txtApreciacaoGlobal.Style.VerticalAlign = VerticalAlign.Top
        Me.txtApreciacaoGlobal.Value = ""
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(0.68539959192276R))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New SizeU(Unit.Cm(18.999698638916016R), Unit.Cm(0.6400105953216553R))
        Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMedidasApoio.Style.BorderStyle.Default = BorderType.Solid
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Bold = False
        Me.txtMedidasApoio.Style.Font.Size = Unit.Point(10.0R)
        Me.txtMedidasApoio.Style.Padding.Left = Unit.Point(5.0R)
        Me.txtMedidasApoio.Style.Padding.Top = Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = VerticalAlign.Top
        Me.txtMedidasApoio.Value = ""
        '
        'lblApreciacaoGlobal
        '
        Me.lblApreciacaoGlobal.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(1.682692289352417R))
        Me.lblApreciacaoGlobal.Name = "lblApreciacaoGlobal"
        Me.lblApreciacaoGlobal.Size = New SizeU(Unit.Cm(3.9792749881744385R), Unit.Cm(0.49980029463768005R))
        Me.lblApreciacaoGlobal.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblApreciacaoGlobal.Style.BorderStyle.Default = BorderType.Double
        Me.lblApreciacaoGlobal.Style.Color = System.Drawing.Color.Navy
        Me.lblApreciacaoGlobal.Style.Font.Bold = False
        Me.lblApreciacaoGlobal.Style.Font.Italic = True
        Me.lblApreciacaoGlobal.Style.Font.Size = Unit.Point(8.0R)
        Me.lblApreciacaoGlobal.Style.TextAlign = HorizontalAlign.Center
        Me.lblApreciacaoGlobal.Style.VerticalAlign = VerticalAlign.Middle
        Me.lblApreciacaoGlobal.Value = "APRECIAÇÃO GLOBAL"
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Unit.Cm(0.19999940693378448R)
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupHeaderSection4.Style.Visible = False
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Unit.Cm(0R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Unit.Cm(1.899999737739563R)
        Me.GroupHeaderSection1.Items.AddRange(New ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNomeAluno, Me.TextBox11, Me.txtAnoLetivoPeriodo, Me.txtTurma})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New PointU(Unit.Cm(13.5R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(5.499698162078857R), Unit.Cm(0.6000009179115295R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox7.Style.Padding.Left = Unit.Point(0R)
        Me.TextBox7.Style.Padding.Right = Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.Value = "SÍNTESE DESCRITIVA"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New SizeU(Unit.Cm(13.499800682067871R), Unit.Cm(0.6000000834465027R))
        Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Bold = False
        Me.txtCicloEnsino.Style.Font.Size = Unit.Point(8.0R)
        Me.txtCicloEnsino.Style.Padding.Left = Unit.Point(5.0R)
        Me.txtCicloEnsino.Style.Padding.Right = Unit.Point(0R)
        Me.txtCicloEnsino.Style.TextAlign = HorizontalAlign.Left
        Me.txtCicloEnsino.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New PointU(Unit.Cm(7.19094181060791R), Unit.Cm(0.800000011920929R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New SizeU(Unit.Cm(11.763965606689453R), Unit.Cm(0.5000001788139343R))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = BorderType.Double
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Bold = False
        Me.txtNomeAluno.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNomeAluno.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New PointU(Unit.Cm(4.390741348266602R), Unit.Cm(0.800000011920929R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New SizeU(Unit.Cm(2.799999952316284R), Unit.Cm(0.5R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox11.Style.Color = System.Drawing.Color.White
        Me.TextBox11.Style.Font.Bold = False
        Me.TextBox11.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox11.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox11.Value = "Aluno"
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(0.8000001311302185R))
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New SizeU(Unit.Cm(4.199999809265137R), Unit.Cm(0.6997993588447571R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = BorderType.Double
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Bold = False
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Left = Unit.Point(0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Right = Unit.Point(0R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = VerticalAlign.Top
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'txtTurma
        '
        Me.txtTurma.CanGrow = False
        Me.txtTurma.Location = New PointU(Unit.Cm(0.00010012308484874666R), Unit.Cm(1.5R))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New SizeU(Unit.Cm(4.199899673461914R), Unit.Cm(0.30020061135292053R))
        Me.txtTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTurma.Style.BorderStyle.Default = BorderType.Double
        Me.txtTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTurma.Style.TextAlign = HorizontalAlign.Center
        Me.txtTurma.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'GroupFooterSection2
        '
        FormattingRule9.Filters.Add(New Filter("=Fields.Data.SD1", FilterOperator.In, "-"))
        FormattingRule9.Style.Visible = False
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule9})
        Me.GroupFooterSection2.Height = Unit.Cm(0.6479412913322449R)
        Me.GroupFooterSection2.Items.AddRange(New ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupFooterSection2.KeepTogether = False
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupFooterSection2.Style.TextAlign = HorizontalAlign.Justify
        Me.GroupFooterSection2.Style.VerticalAlign = VerticalAlign.Middle
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New PointU(Unit.Cm(-2.8229424353654053E-10R), Unit.Cm(0.0793749988079071R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New SizeU(Unit.Cm(18.999998092651367R), Unit.Cm(0.5R))
        Me.HtmlTextBox1.Style.Font.Size = Unit.Point(9.0R)
        Me.HtmlTextBox1.Style.TextAlign = HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<p style=""text-align: justify""><span style=""font-size: 9pt""><span style=""font-size: 9pt""><span style=""font-size: 9pt; color: #000080"">{Fields.Data.Titulo}:</span> {Fields.Data.SD1}</span></span></p>"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Unit.Cm(2.1000003814697266R)
        Me.GroupHeaderSection2.Items.AddRange(New ReportItemBase() {Me.TextBox2, Me.TextBox53, Me.TextBox6, Me.TextBox5, Me.TextBox4, Me.TextBox10, Me.TextBox20, Me.TextBox19, Me.TextBox13, Me.TextBox14, Me.TextBox18, Me.TextBox21, Me.TextBox17, Me.TextBox16, Me.TextBox22, Me.TextBox15, Me.TextBox23})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.19427068531513214R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New SizeU(Unit.Cm(16.483341217041016R), Unit.Cm(0.5R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Data.Disc1"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New PointU(Unit.Cm(16.48354148864746R), Unit.Cm(0.19427068531513214R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New SizeU(Unit.Cm(2.4800000190734863R), Unit.Cm(0.5R))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox53.Style.Color = System.Drawing.Color.Navy
        Me.TextBox53.Style.Font.Bold = True
        Me.TextBox53.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox53.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.Data.Classif_Disc"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New PointU(Unit.Cm(11.499999046325684R), Unit.Cm(0.8413625359535217R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New SizeU(Unit.Cm(7.461862564086914R), Unit.Cm(0.4000000059604645R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox6.Value = "FALTAS"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New PointU(Unit.Cm(4.074583053588867R), Unit.Cm(0.8413625359535217R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New SizeU(Unit.Cm(7.408132076263428R), Unit.Cm(0.4000002145767212R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Bold = False
        Me.TextBox5.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox5.Value = "AULAS"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.8413625359535217R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New SizeU(Unit.Cm(3.9792749881744385R), Unit.Cm(1.1995831727981567R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Bold = False
        Me.TextBox4.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox4.Value = "ASSIDUIDADE"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New PointU(Unit.Cm(4.074583053588867R), Unit.Cm(1.3440709114074707R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(2.407508134841919R), Unit.Cm(0.3499999940395355R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.Value = "Previstas"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New PointU(Unit.Cm(4.074583053588867R), Unit.Cm(1.6942707300186157R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New SizeU(Unit.Cm(2.407508134841919R), Unit.Cm(0.34667494893074036R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Bold = False
        Me.TextBox20.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox20.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox20.Value = "= IIf(Fields.Data.APrevistas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.APrevistas) "
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Cm(6.4822916984558105R), Unit.Cm(1.6942707300186157R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(2.509999990463257R), Unit.Cm(0.34667494893074036R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.Value = "= IIf(Fields.Data.ADadas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.ADadas)"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New PointU(Unit.Cm(6.4822916984558105R), Unit.Cm(1.3440709114074707R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New SizeU(Unit.Cm(2.509999990463257R), Unit.Cm(0.3499999940395355R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Bold = False
        Me.TextBox13.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox13.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox13.Value = "Dadas"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New PointU(Unit.Cm(8.995833396911621R), Unit.Cm(1.3440709114074707R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New SizeU(Unit.Cm(2.486658811569214R), Unit.Cm(0.3499999940395355R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Bold = False
        Me.TextBox14.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox14.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox14.Value = "Assistidas"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New PointU(Unit.Cm(8.992491722106934R), Unit.Cm(1.6942707300186157R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(2.490000009536743R), Unit.Cm(0.34667494893074036R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.Value = "= IIf(Fields.Data.AAssistidas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.AAssistidas)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New PointU(Unit.Cm(11.482915878295898R), Unit.Cm(1.6942707300186157R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New SizeU(Unit.Cm(2.380000114440918R), Unit.Cm(0.34667494893074036R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Bold = False
        Me.TextBox21.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox21.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox21.Value = "= IIf(Fields.Data.FJustificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.FJustificadas)"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(Unit.Cm(11.482915878295898R), Unit.Cm(1.3440709114074707R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.380000114440918R), Unit.Cm(0.3499999940395355R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.Value = "Justificadas"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New PointU(Unit.Cm(13.864166259765625R), Unit.Cm(1.3440709114074707R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New SizeU(Unit.Cm(2.6191749572753906R), Unit.Cm(0.3499999940395355R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Bold = False
        Me.TextBox16.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox16.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox16.Value = "Injustificadas"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New PointU(Unit.Cm(13.864166259765625R), Unit.Cm(1.6942707300186157R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New SizeU(Unit.Cm(2.6191749572753906R), Unit.Cm(0.34667494893074036R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Bold = False
        Me.TextBox22.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox22.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox22.Value = "= IIf(Fields.Data.FInjustificadas = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.FInjustificadas)"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New PointU(Unit.Cm(16.48354148864746R), Unit.Cm(1.3440709114074707R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New SizeU(Unit.Cm(2.4783213138580322R), Unit.Cm(0.3499999940395355R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Bold = False
        Me.TextBox15.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox15.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox15.Value = "Total"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New PointU(Unit.Cm(16.48354148864746R), Unit.Cm(1.6942707300186157R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New SizeU(Unit.Cm(2.4783213138580322R), Unit.Cm(0.34667494893074036R))
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = BorderType.Double
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Bold = False
        Me.TextBox23.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox23.Value = "= IIf(Fields.Data.Total = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.Total)"
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Unit.Cm(0R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'GroupHeaderSection3
        '
        FormattingRule10.Filters.Add(New Filter("=Fields.Conf.MostraDominio", FilterOperator.Equal, "False"))
        FormattingRule10.Style.Visible = False
        Me.GroupHeaderSection3.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule10})
        Me.GroupHeaderSection3.Height = Unit.Cm(0.4493669271469116R)
        Me.GroupHeaderSection3.Items.AddRange(New ReportItemBase() {Me.TextBox24, Me.TextBox25})
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New PointU(Unit.Cm(-2.8229424353654053E-10R), Unit.Cm(0.04936633259057999R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New SizeU(Unit.Cm(15.312620162963867R), Unit.Cm(0.4000000059604645R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox24.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox24.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Data.Dominio"
        '
        'TextBox25
        '
        FormattingRule11.Filters.Add(New Filter("=Fields.Conf.MostraNotaDominio", FilterOperator.Equal, "False"))
        FormattingRule11.Style.Visible = False
        Me.TextBox25.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule11})
        Me.TextBox25.Location = New PointU(Unit.Cm(15.319375038146973R), Unit.Cm(0.04936633259057999R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New SizeU(Unit.Cm(3.6618621349334717R), Unit.Cm(0.4000002145767212R))
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox25.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox25.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Data.Classif_Dominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Shape1, Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New PointU(Unit.Cm(8.59999942779541R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New SizeU(Unit.Cm(1.7400000095367432R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = ImageSizeMode.ScaleProportional
        Me.pbLogoCentral.Style.LineStyle = LineStyle.Solid
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New SizeU(Unit.Cm(18.999799728393555R), Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New PointU(Unit.Cm(0.40000003576278687R), Unit.Cm(0.40000009536743164R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New PointU(Unit.Cm(14.789999961853027R), Unit.Cm(0.40000006556510925R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = ImageSizeMode.ScaleProportional
        '
        'detail
        '
        FormattingRule12.Filters.Add(New Filter("= IIf(Fields.Data.Parametro = '', True, False)", FilterOperator.Equal, "True"))
        FormattingRule12.Style.Visible = False
        FormattingRule2.Filters.Add(New Filter("= IIf( Fields.Data.Classificacao = '', True, False)", FilterOperator.Equal, "True"))
        FormattingRule2.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule12, FormattingRule2})
        Me.detail.Height = Unit.Cm(0.6000000238418579R)
        Me.detail.Items.AddRange(New ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New ReportItemBase() {Me.TextBox1, Me.TextBox47})
        Me.Panel1.Location = New PointU(Unit.Cm(0.2645833194255829R), Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New SizeU(Unit.Cm(18.690324783325195R), Unit.Cm(0.4998994767665863R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = BorderType.Double
        '
        'TextBox1
        '
        Me.TextBox1.Location = New PointU(Unit.Cm(0.03986533731222153R), Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New SizeU(Unit.Cm(13.760135650634766R), Unit.Cm(0.4998992085456848R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox1.Style.BorderStyle.Right = BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = HorizontalAlign.Justify
        Me.TextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New PointU(Unit.Cm(13.800201416015625R), Unit.Cm(0.018867548555135727R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(4.890024662017822R), Unit.Cm(0.4810319244861603R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox47.TextWrap = False
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(AN28.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        FormattingRule3.Filters.Add(New Filter("=Fields.Conf.MostraTransita", FilterOperator.Equal, "False"))
        FormattingRule3.Style.Visible = False
        Me.ReportFooterSection1.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule3})
        Me.ReportFooterSection1.Height = Unit.Cm(0.9457991719245911R)
        Me.ReportFooterSection1.Items.AddRange(New ReportItemBase() {Me.txtTransita})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTransita
        '
        FormattingRule4.Filters.Add(New Filter("=Fields.Conf.MostraTransita", FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New FormattingRule() {FormattingRule4})
        Me.txtTransita.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.1999993622303009R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.5R))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = BorderType.Double
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Bold = False
        Me.txtTransita.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTransita.Style.TextAlign = HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(2.5R)
        Me.pageFooterSection1.Items.AddRange(New ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Shape3, Panel2, Panel3, Me.TextBox111, Me.txt_Impressao})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.PrintOnFirstPage = True
        Me.pageFooterSection1.PrintOnLastPage = True
        Me.pageFooterSection1.Style.BorderStyle.Top = BorderType.Solid
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New PointU(Unit.Cm(2.981038808822632R), Unit.Cm(1.1784917116165161R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New SizeU(Unit.Cm(12.999597549438477R), Unit.Cm(0.7003003358840942R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = VerticalAlign.Top
        Me.txtMoradaEscola.TextWrap = False
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.1784905195236206R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New SizeU(Unit.Cm(2.9808385372161865R), Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.TextAlign = HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtIDRelatorio.TextWrap = False
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Right
        Me.txtEmailEscola.Location = New PointU(Unit.Cm(8.88083553314209R), Unit.Cm(1.9788929224014282R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New SizeU(Unit.Cm(10.100000381469727R), Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Unit.Point(8.0R)
        Me.txtEmailEscola.Style.Padding.Left = Unit.Point(0R)
        Me.txtEmailEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Right
        Me.txtFaxEscola.Location = New PointU(Unit.Cm(15.999996185302734R), Unit.Cm(1.5786913633346558R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New SizeU(Unit.Cm(2.980839967727661R), Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFaxEscola.Style.Padding.Left = Unit.Point(0R)
        Me.txtFaxEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Right
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New PointU(Unit.Cm(15.999996185302734R), Unit.Cm(1.1784907579421997R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Unit.Point(8.0R)
        Me.txtTelfEscola.Style.Padding.Left = Unit.Point(0R)
        Me.txtTelfEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        Me.txtTelfEscola.Value = ""
        '
        'TextBox111
        '
        Me.TextBox111.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        Me.TextBox111.Location = New PointU(Unit.Cm(2.0R), Unit.Cm(1.9788929224014282R))
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New SizeU(Unit.Cm(5.900000095367432R), Unit.Cm(0.40000033378601074R))
        Me.TextBox111.Style.Color = System.Drawing.Color.Gray
        Me.TextBox111.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox111.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox111.Value = "= Now()"
        '
        'txt_Impressao
        '
        Me.txt_Impressao.Anchoring = AnchoringStyles.Bottom Or AnchoringStyles.Left
        Me.txt_Impressao.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.9788919687271118R))
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.txt_Impressao.Size = New SizeU(Unit.Cm(1.9997998476028442R), Unit.Cm(0.4000009000301361R))
        Me.txt_Impressao.Style.Color = System.Drawing.Color.Gray
        Me.txt_Impressao.Style.Font.Size = Unit.Point(8.0R)
        Me.txt_Impressao.Style.VerticalAlign = VerticalAlign.Middle
        Me.txt_Impressao.Value = "Impresso em:"
        '
        'EB003
        '
        Me.DataSource = Me.ObjectDataSource1
        GroupLegenda.GroupFooter = Me.GroupFooterSection5
        GroupLegenda.GroupHeader = Me.GroupHeaderSection5
        GroupLegenda.Name = "Group5"
        GroupObservacoes.GroupFooter = Me.GroupFooterSection4
        GroupObservacoes.GroupHeader = Me.GroupHeaderSection4
        GroupObservacoes.Name = "Group4"
        GroupAluno.GroupFooter = Me.GroupFooterSection1
        GroupAluno.GroupHeader = Me.GroupHeaderSection1
        GroupAluno.Name = "Group1"
        GroupDisciplina.GroupFooter = Me.GroupFooterSection2
        GroupDisciplina.GroupHeader = Me.GroupHeaderSection2
        GroupDisciplina.Groupings.Add(New Grouping("=Fields.Data.Disc1"))
        GroupDisciplina.GroupKeepTogether = GroupKeepTogether.FirstDetail
        GroupDisciplina.Name = "Group2"
        GroupDominio.GroupFooter = Me.GroupFooterSection3
        GroupDominio.GroupHeader = Me.GroupHeaderSection3
        GroupDominio.Groupings.Add(New Grouping("=Fields.Data.Dominio"))
        GroupDominio.Name = "Group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {GroupLegenda, GroupObservacoes, GroupAluno, GroupDisciplina, GroupDominio})
        Me.Items.AddRange(New ReportItemBase() {Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB003"
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(0R), Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New ISelector() {New TypeSelector(GetType(TextItemBase)), New TypeSelector(GetType(HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New StyleRule() {StyleRule1})
        Me.Width = Unit.Cm(18.999998092651367R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents Group3 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    Private WithEvents txtCicloEnsino As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoPeriodo As Telerik.Reporting.TextBox
    Private WithEvents txtApreciacaoGlobal As Telerik.Reporting.TextBox
    Private WithEvents txtMedidasApoio As Telerik.Reporting.TextBox
    Private WithEvents txtTransita As Telerik.Reporting.TextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents ParametroAvaliacao1 As ParametroAvaliacao
    Private WithEvents lblMedidasApoio As Telerik.Reporting.TextBox
    Private WithEvents lblApreciacaoGlobal As Telerik.Reporting.TextBox
    Private WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents txtTurma As Telerik.Reporting.HtmlTextBox
    Private WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents GroupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents panelLegenda As Telerik.Reporting.Panel
End Class
End Namespace
