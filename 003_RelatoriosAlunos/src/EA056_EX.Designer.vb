Namespace Relatorios.Alunos
Partial Public Class EA056_EX
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule16 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule17 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group6 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim Panel4 As Telerik.Reporting.Panel
        Dim Panel5 As Telerik.Reporting.Panel
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.lblNumeroAluno = New Telerik.Reporting.TextBox()
        Me.txtNProcesso = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtNivel = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Panel4 = New Telerik.Reporting.Panel()
        Panel5 = New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Panel4
        '
        Panel4.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Bottom
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        FormattingRule3.Style.Visible = False
        Panel4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDocente, Me.TextBox58})
        Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Panel4.Name = "Panel2"
        Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.00020170211792R))
        Panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9499311447143555R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50020092725753784R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9499306678771973R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Data: _____/_____/_____"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4998004138469696R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "O Encarregado de Educação: _________________________"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.499800443649292R), Telerik.Reporting.Drawing.Unit.Cm(0.50020092725753784R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Data: _____/_____/_____"
        '
        'Panel5
        '
        Panel5.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        FormattingRule4.Style.Visible = False
        Panel5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox59})
        Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.7999973297119141R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Panel5.Name = "Panel3"
        Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0997991561889648R), Telerik.Reporting.Drawing.Unit.Cm(1.00020170211792R))
        Panel5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50000154972076416R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlineas})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        '
        'txtAlineas
        '
        Me.txtAlineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.txtAlineas.Name = "txtAlineas"
        Me.txtAlineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.973541259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.30000111460685729R))
        Me.txtAlineas.Style.Color = System.Drawing.Color.Black
        Me.txtAlineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtAlineas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAlineas.Value = ""
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2469882965087891R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.TextBox62, Me.txtMedidasApoio, Me.txtApreciacaoGlobal})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.14698930084705353R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Bold = True
        Me.TextBox52.Style.Font.Italic = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "MEDIDAS DE APOIO"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(1.6467878818511963R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Bold = True
        Me.TextBox62.Style.Font.Italic = True
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "APRECIAÇÃO GLOBAL"
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.67615592479705811R))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.77083390951156616R))
        Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtMedidasApoio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMedidasApoio.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMedidasApoio.Value = ""
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(2.1469876766204834R))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.98011052608489990R))
        Me.txtApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtApreciacaoGlobal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
        Me.txtApreciacaoGlobal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtApreciacaoGlobal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtApreciacaoGlobal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtApreciacaoGlobal.Value = ""
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.16770778596401215R)
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupHeaderSection4.Style.Visible = False
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058063R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8999998569488525R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNomeAluno, Me.TextBox10, Me.txtAnoLetivoPeriodo, Me.lblNumeroAluno, Me.txtNProcesso, Me.TextBox15, Me.txtNivel, Me.TextBox22, Me.TextBox23, Me.htmlTurma})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox7
        '
        Me.TextBox7.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.064784049987793R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9350123405456543R), Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "REGISTO DE AVALIAÇÃO"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtCicloEnsino.CanShrink = False
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.064581871032715R), Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R))
        Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCicloEnsino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1702079772949219R), Telerik.Reporting.Drawing.Unit.Cm(0.79145842790603638R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.829792022705078R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0481247901916504R), Telerik.Reporting.Drawing.Unit.Cm(0.79145842790603638R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Aluno"
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.CanGrow = False
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.79145842790603638R))
        Me.txtAnoLetivoPeriodo.Multiline = False
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.713958740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.60583347082138062R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAnoLetivoPeriodo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'lblNumeroAluno
        '
        Me.lblNumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0481247901916504R), Telerik.Reporting.Drawing.Unit.Cm(1.5852084159851074R))
        Me.lblNumeroAluno.Name = "lblNumeroAluno"
        Me.lblNumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.49667429924011231R))
        Me.lblNumeroAluno.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.lblNumeroAluno.Style.Color = System.Drawing.Color.Navy
        Me.lblNumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.lblNumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNumeroAluno.Value = "Nº Processo"
        '
        'txtNProcesso
        '
        Me.txtNProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.1702079772949219R), Telerik.Reporting.Drawing.Unit.Cm(1.5852084159851074R))
        Me.txtNProcesso.Name = "txtNProcesso"
        Me.txtNProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.403132915496826R), Telerik.Reporting.Drawing.Unit.Cm(0.49667429924011231R))
        Me.txtNProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNProcesso.Value = ""
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.615207672119141R), Telerik.Reporting.Drawing.Unit.Cm(1.5852084159851074R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.49667429924011231R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Nível/ Ano"
        '
        'txtNivel
        '
        Me.txtNivel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.715409278869629R), Telerik.Reporting.Drawing.Unit.Cm(1.5852084159851074R))
        Me.txtNivel.Name = "txtNivel"
        Me.txtNivel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2845892906188965R), Telerik.Reporting.Drawing.Unit.Cm(0.49667429924011231R))
        Me.txtNivel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNivel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtNivel.Style.Color = System.Drawing.Color.Black
        Me.txtNivel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNivel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNivel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNivel.Value = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1862106323242188R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "Aulas"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.789801597595215R), Telerik.Reporting.Drawing.Unit.Cm(2.3999993801116943R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.190206527709961R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Faltas"
        '
        'htmlTurma
        '
        Me.htmlTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3974921703338623R))
        Me.htmlTurma.Name = "htmlTurma"
        Me.htmlTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.713958740234375R), Telerik.Reporting.Drawing.Unit.Cm(0.68439078330993652R))
        Me.htmlTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.htmlTurma.Style.Color = System.Drawing.Color.Navy
        Me.htmlTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.htmlTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.htmlTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlTurma.Value = ""
        '
        'GroupFooterSection2
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SinteseDescritiva", Telerik.Reporting.FilterOperator.Like, ""))
        FormattingRule6.Style.Visible = False
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50301033258438111R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupFooterSection2.KeepTogether = False
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.956041336059571R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""color: #000080"">Síntese Descritiva:</span><span style=""color: #808080""> {Fields.Data.SinteseDescrit" & _
            "iva}</span>"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.70280873775482178R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox30, Me.TextBox8, Me.TextBox16, Me.TextBox33, Me.TextBox17, Me.TextBox18, Me.TextBox34, Me.TextBox35, Me.TextBox38, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox26, Me.TextBox28, Me.TextBox29, Me.TextBox42, Me.TextBox44, Me.TextBox45, Me.TextBox2, Me.TextBox1})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.Data.Disciplina"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.5R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "P"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.910200119018555R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.Color = System.Drawing.Color.Black
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= IIf(Fields.Data.A_Previstas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data." & _
            "A_Previstas) "
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.970597267150879R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox16.Style.Color = System.Drawing.Color.Black
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "=IIf(Fields.Data.A_Dadas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.A_Dad" & _
            "as)  "
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.560399055480957R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "D"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.036205291748047R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "=IIf(Fields.Data.A_Assistidas = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data." & _
            "A_Assistidas)   "
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.620796203613281R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "A"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.944551467895508R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "T"
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = False
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.354751586914062R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64524888992309571R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "=IIf(Fields.Data.F_Total = 0, Fields.Conf.ValorSePDAFaltasZero, Fields.Data.F_Tot" & _
            "al)    "
        '
        'TextBox38
        '
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.884157180786133R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "I"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.294355392456055R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "=IIf(Fields.Data.F_Injustificadas = 0, Fields.Conf.ValorSePDAFaltasZero,   Field" & _
            "s.Data.F_Injustificadas)   "
        '
        'TextBox20
        '
        Me.TextBox20.CanGrow = False
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox20.Style.Color = System.Drawing.Color.Black
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "=IIf( Fields.Data.F_Justificadas = 0, Fields.Conf.ValorSePDAFaltasZero,  Fields.D" & _
            "ata.F_Justificadas)   "
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.789801597595215R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "J"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.421658515930176R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.89709150791168213R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "= Fields.Data.NotaPeriodo"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.011458396911621R), Telerik.Reporting.Drawing.Unit.Cm(0.20270887017250061R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40999975800514221R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "N"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.321659088134766R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69980067014694214R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "PF"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.021657943725586R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "= Fields.Data.NotaExame"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.521657943725586R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7999996542930603R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox44.Style.Color = System.Drawing.Color.Navy
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.Data.Avaliacao_Qualitativa"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.82165813446045R), Telerik.Reporting.Drawing.Unit.Cm(0.19999963045120239R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.69458377361297607R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "CF"
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058063R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'GroupHeaderSection3
        '
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule8.Style.Visible = False
        Me.GroupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule8})
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.59719222784042358R)
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46})
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.097191579639911652R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.998542785644531R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.Data.Dominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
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
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5677082538604736R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000009536743164R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = '' And Fields.Data.Classificacao" & _
                    " = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule9.Style.Visible = False
        FormattingRule11.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule11.Style.Visible = False
        FormattingRule16.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule16.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule9, FormattingRule11, FormattingRule16})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.715421676635742R), Telerik.Reporting.Drawing.Unit.Cm(0.51876676082611084R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.039865337312221527R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.760135650634766R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.800201416015625R), Telerik.Reporting.Drawing.Unit.Cm(0.018867548555135727R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.889999866485596R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.TextWrap = False
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6600000858306885R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Panel4, Panel5, Me.Shape3, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Shape3
        '
        Me.Shape3.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0669898986816406R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.22750979661941528R))
        Me.Shape3.Stretch = True
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        Me.Shape3.Style.LineColor = System.Drawing.Color.Silver
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.3600000143051147R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtFaxEscola.CanShrink = False
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(1.7599999904632568R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtEmailEscola.CanShrink = True
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.99894905090332R), Telerik.Reporting.Drawing.Unit.Cm(2.1600000858306885R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.0010490417480469R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3600000143051147R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.3600000143051147R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.998344421386719R), Telerik.Reporting.Drawing.Unit.Cm(0.79980134963989258R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1599993705749512R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(2.1599993705749512R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EA056_EX.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.txtEncEducacao, Me.txtMorada, Me.txtLocalidade, Me.txtCodigoPostal})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Exmo(s) Senhor(es)"
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.9000003337860107R))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEncEducacao.Style.Color = System.Drawing.Color.Black
        Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEncEducacao.Value = ""
        '
        'txtMorada
        '
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.299999713897705R))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtMorada.Style.Color = System.Drawing.Color.Black
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMorada.Value = ""
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.6999990940093994R))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtLocalidade.Style.Color = System.Drawing.Color.Black
        Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidade.Value = ""
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.099998474121094R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoPostal.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTransita, Me.SubReportAvaliacaoGlobal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTransita
        '
        FormattingRule17.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule17.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule17})
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.79999899864196777R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'SubReportAvaliacaoGlobal
        '
        FormattingRule20.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule20.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule20})
        Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000050067901611R))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        instanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = instanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R))
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.20270887017250061R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.47208923101425171R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "G"
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.4762496948242188R), Telerik.Reporting.Drawing.Unit.Cm(0.20270887017250061R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.41458261013031006R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= IIf(Fields.Data.Grau = 0,Fields.Conf.ValorSePDAFaltasZero, Fields.Data.Grau) "
        '
        'RelatorioEB056_EX
        '
        Me.DataSource = Me.ObjectDataSource1
        Group3.GroupFooter = Me.GroupFooterSection5
        Group3.GroupHeader = Me.GroupHeaderSection5
        Group3.Name = "Group5"
        Group4.GroupFooter = Me.GroupFooterSection4
        Group4.GroupHeader = Me.GroupHeaderSection4
        Group4.Name = "Group4"
        Group5.GroupFooter = Me.GroupFooterSection1
        Group5.GroupHeader = Me.GroupHeaderSection1
        Group5.Name = "Group1"
        Group6.GroupFooter = Me.GroupFooterSection2
        Group6.GroupHeader = Me.GroupHeaderSection2
        Group6.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Data.Disciplina"))
        Group6.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
        Group6.Name = "Group2"
        Group7.GroupFooter = Me.GroupFooterSection3
        Group7.GroupHeader = Me.GroupHeaderSection3
        Group7.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Data.Dominio"))
        Group7.Name = "Group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group3, Group4, Group5, Group6, Group7})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB056_EX"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
