Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos
Partial Public Class EB061
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule4 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        Dim FormattingRule6 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule7 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule8 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule9 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim Grupo5 As New Telerik.Reporting.Group()
        Dim Grupo4 As New Telerik.Reporting.Group()
        Dim Grupo1 As New Telerik.Reporting.Group()
        Dim Grupo2 As New Telerik.Reporting.Group()
        Dim Grupo3 As New Telerik.Reporting.Group()
        Dim StyleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New Global.Relatorios.Alunos.ParametroAvaliacao()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtAnoTurma = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtAulasOuDias = New Telerik.Reporting.TextBox()
        Me.txtAulasOuDiasPrevistas = New Telerik.Reporting.TextBox()
        Me.txtAulasOuDiasDadas = New Telerik.Reporting.TextBox()
        Me.txtAulasOuDiasAssistidas = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtAPrevistas = New Telerik.Reporting.TextBox()
        Me.txtADadas = New Telerik.Reporting.TextBox()
        Me.txtAAssistidas = New Telerik.Reporting.TextBox()
        Me.txtFTotal = New Telerik.Reporting.TextBox()
        Me.txtFInjustificadas = New Telerik.Reporting.TextBox()
        Me.txtFJustificadas = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSectionDominio = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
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
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Dim TextBox13 As New Telerik.Reporting.TextBox()
        Dim Panel3 As New Telerik.Reporting.Panel()
        Dim Panel2 As New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox13
        '
        TextBox13.Location = New PointU(Unit.Cm(11.5R), Unit.Cm(2.300100088119507R))
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New SizeU(Unit.Cm(7.500000476837158R), Unit.Cm(0.5000009536743164R))
        TextBox13.Style.BackgroundColor = Color.Silver
        TextBox13.Style.BorderColor.Default = Color.Silver
        TextBox13.Style.BorderStyle.Default = BorderType.Solid
        TextBox13.Style.Color = Color.Navy
        TextBox13.Style.Font.Bold = False
        TextBox13.Style.Font.Size = Unit.Point(8.0R)
        TextBox13.Style.TextAlign = HorizontalAlign.Center
        TextBox13.Style.VerticalAlign = VerticalAlign.Middle
        TextBox13.Value = "FALTAS"
        '
        'Panel3
        '
        Panel3.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Right), AnchoringStyles)
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule1.Style.Visible = False
        Panel3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox59})
        Panel3.Location = New PointU(Unit.Cm(9.707074165344238R), Unit.Cm(0.041668497025966644R))
        Panel3.Name = "Panel3"
        Panel3.Size = New SizeU(Unit.Cm(9.099799156188965R), Unit.Cm(1.00020170211792R))
        Panel3.Style.BorderColor.Default = Color.Silver
        Panel3.Style.BorderStyle.Default = BorderType.Solid
        '
        'TextBox60
        '
        Me.TextBox60.Location = New PointU(Unit.Cm(0.5262587666511536R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New SizeU(Unit.Cm(8.270626068115234R), Unit.Cm(0.5000001788139343R))
        Me.TextBox60.Style.Color = Color.Black
        Me.TextBox60.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox60.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox60.Value = "O(A) Encarregado(a) de Educação: _________________________"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New PointU(Unit.Cm(0.5262587666511536R), Unit.Cm(0.5002009272575378R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New SizeU(Unit.Cm(8.270626068115234R), Unit.Cm(0.5000001788139343R))
        Me.TextBox59.Style.Color = Color.Black
        Me.TextBox59.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox59.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox59.Value = "Data: _____/_____/_____"
        '
        'Panel2
        '
        Panel2.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Left), AnchoringStyles)
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", FilterOperator.LessThan, "= PageCount"))
        FormattingRule2.Style.Visible = False
        Panel2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDocente, Me.TextBox58})
        Panel2.Location = New PointU(Unit.Cm(0.10000000149011612R), Unit.Cm(0.04166842997074127R))
        Panel2.Name = "Panel2"
        Panel2.Size = New SizeU(Unit.Cm(9.000000953674316R), Unit.Cm(1.00020170211792R))
        Panel2.Style.BorderColor.Default = Color.Silver
        Panel2.Style.BorderStyle.Default = BorderType.Solid
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Location = New PointU(Unit.Cm(0.5264583230018616R), Unit.Cm(0R))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New SizeU(Unit.Cm(7.9499311447143555R), Unit.Cm(0.5000001788139343R))
        Me.txtTituloDocente.Style.Color = Color.Black
        Me.txtTituloDocente.Style.Font.Size = Unit.Point(7.0R)
        Me.txtTituloDocente.Style.TextAlign = HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Location = New PointU(Unit.Cm(0.5264583230018616R), Unit.Cm(0.5002009272575378R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New SizeU(Unit.Cm(7.949930667877197R), Unit.Cm(0.5000001788139343R))
        Me.TextBox58.Style.Color = Color.Black
        Me.TextBox58.Style.Font.Size = Unit.Point(7.0R)
        Me.TextBox58.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox58.Value = "Data: _____/_____/_____"
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "ParametroAvaliacao1"
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Unit.Cm(0.8000004291534424R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlineas})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        '
        'txtAlineas
        '
        Me.txtAlineas.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.txtAlineas.Name = "txtAlineas"
        Me.txtAlineas.Size = New SizeU(Unit.Cm(19.003131866455078R), Unit.Cm(0.6415532231330872R))
        Me.txtAlineas.Style.Color = Color.Black
        Me.txtAlineas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAlineas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAlineas.Value = ""
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Unit.Cm(0.19999994337558746R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Unit.Cm(3.376265525817871R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.txtMedidasApoio, Me.TextBox62, Me.txtApreciacaoGlobal})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New PointU(Unit.Cm(0R), Unit.Cm(9.904649050440639E-05R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New SizeU(Unit.Cm(3.9800000190734863R), Unit.Cm(0.5R))
        Me.TextBox52.Style.BackgroundColor = Color.Silver
        Me.TextBox52.Style.BorderColor.Default = Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox52.Style.Color = Color.Navy
        Me.TextBox52.Style.Font.Italic = True
        Me.TextBox52.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox52.Value = "MEDIDAS DE APOIO"
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.5002989172935486R))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New SizeU(Unit.Cm(18.98958396911621R), Unit.Cm(1.000001072883606R))
        Me.txtMedidasApoio.Style.BorderColor.Default = Color.Silver
        Me.txtMedidasApoio.Style.BorderStyle.Default = BorderType.Dotted
        Me.txtMedidasApoio.Style.Color = Color.Black
        Me.txtMedidasApoio.Style.Font.Size = Unit.Point(9.0R)
        Me.txtMedidasApoio.Style.Padding.Top = Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = VerticalAlign.Top
        Me.txtMedidasApoio.Value = ""
        '
        'TextBox62
        '
        Me.TextBox62.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.718015193939209R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New SizeU(Unit.Cm(3.9800000190734863R), Unit.Cm(0.5R))
        Me.TextBox62.Style.BackgroundColor = Color.Silver
        Me.TextBox62.Style.BorderColor.Default = Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox62.Style.Color = Color.Navy
        Me.TextBox62.Style.Font.Italic = True
        Me.TextBox62.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox62.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox62.Value = "APRECIAÇÃO GLOBAL"
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New PointU(Unit.Cm(0.017498930916190147R), Unit.Cm(2.276263952255249R))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New SizeU(Unit.Cm(18.982501983642578R), Unit.Cm(1.0000003576278687R))
        Me.txtApreciacaoGlobal.Value = ""
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Unit.Cm(0.30000030994415283R)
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
        Me.GroupHeaderSection1.Height = Unit.Cm(3.999999523162842R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtAnoLetivoPeriodo, Me.TextBox10, Me.txtNomeAluno, Me.txtAnoTurma, Me.TextBox8, Me.txtAulasOuDias, TextBox13, Me.txtAulasOuDiasPrevistas, Me.txtAulasOuDiasDadas, Me.txtAulasOuDiasAssistidas, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.txtAPrevistas, Me.txtADadas, Me.txtAAssistidas, Me.txtFTotal, Me.txtFInjustificadas, Me.txtFJustificadas})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = False
        Me.GroupHeaderSection1.Style.Font.Bold = True
        '
        'TextBox7
        '
        Me.TextBox7.Anchoring = AnchoringStyles.Right
        Me.TextBox7.Location = New PointU(Unit.Cm(14.80000114440918R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New SizeU(Unit.Cm(4.1997971534729R), Unit.Cm(0.5999999046325684R))
        Me.TextBox7.Style.BackgroundColor = Color.Navy
        Me.TextBox7.Style.Color = Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Right = Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox7.Value = "SÍNTESE DESCRITIVA"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Anchoring = CType((AnchoringStyles.Left Or AnchoringStyles.Right), AnchoringStyles)
        Me.txtCicloEnsino.CanShrink = False
        Me.txtCicloEnsino.Location = New PointU(Unit.Cm(0R), Unit.Cm(0R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New SizeU(Unit.Cm(14.799800872802734R), Unit.Cm(0.599999725818634R))
        Me.txtCicloEnsino.Style.BackgroundColor = Color.Navy
        Me.txtCicloEnsino.Style.Color = Color.White
        Me.txtCicloEnsino.Style.Font.Bold = False
        Me.txtCicloEnsino.Style.Font.Size = Unit.Point(7.0R)
        Me.txtCicloEnsino.Style.Padding.Left = Unit.Point(5.0R)
        Me.txtCicloEnsino.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.Location = New PointU(Unit.Cm(-2.8229424353654053E-10R), Unit.Cm(0.791558563709259R))
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New SizeU(Unit.Cm(3.5999999046325684R), Unit.Cm(0.6058334708213806R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAnoLetivoPeriodo.Style.Color = Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Bold = False
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New PointU(Unit.Cm(3.8000001907348633R), Unit.Cm(1.5642834901809692R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New SizeU(Unit.Cm(3.0999999046325684R), Unit.Cm(0.5R))
        Me.TextBox10.Style.BackgroundColor = Color.Navy
        Me.TextBox10.Style.BorderColor.Default = Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox10.Style.Color = Color.White
        Me.TextBox10.Style.Font.Bold = False
        Me.TextBox10.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox10.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox10.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New PointU(Unit.Cm(6.900200366973877R), Unit.Cm(1.5642834901809692R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New SizeU(Unit.Cm(12.062925338745117R), Unit.Cm(0.5000001788139343R))
        Me.txtNomeAluno.Style.BorderColor.Default = Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = BorderType.Solid
        Me.txtNomeAluno.Style.Color = Color.Black
        Me.txtNomeAluno.Style.Font.Bold = False
        Me.txtNomeAluno.Style.Font.Size = Unit.Point(8.0R)
        Me.txtNomeAluno.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'txtAnoTurma
        '
        Me.txtAnoTurma.CanGrow = False
        Me.txtAnoTurma.Location = New PointU(Unit.Cm(9.992122068069875E-05R), Unit.Cm(1.4001002311706543R))
        Me.txtAnoTurma.Multiline = False
        Me.txtAnoTurma.Name = "txtAnoTurma"
        Me.txtAnoTurma.Size = New SizeU(Unit.Cm(3.5998997688293457R), Unit.Cm(0.6818826198577881R))
        Me.txtAnoTurma.Style.BackgroundColor = Color.Silver
        Me.txtAnoTurma.Style.BorderColor.Default = Color.Silver
        Me.txtAnoTurma.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAnoTurma.Style.Color = Color.Navy
        Me.txtAnoTurma.Style.Font.Bold = True
        Me.txtAnoTurma.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAnoTurma.Style.TextAlign = HorizontalAlign.Center
        Me.txtAnoTurma.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAnoTurma.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.300100088119507R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New SizeU(Unit.Cm(3.6081254482269287R), Unit.Cm(1.5004017353057861R))
        Me.TextBox8.Style.BackgroundColor = Color.Silver
        Me.TextBox8.Style.BorderColor.Default = Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox8.Style.Color = Color.Navy
        Me.TextBox8.Style.Font.Bold = False
        Me.TextBox8.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox8.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox8.Value = "ASSIDUIDADE"
        '
        'txtAulasOuDias
        '
        Me.txtAulasOuDias.Location = New PointU(Unit.Cm(3.8000001907348633R), Unit.Cm(2.300100088119507R))
        Me.txtAulasOuDias.Name = "txtAulasOuDias"
        Me.txtAulasOuDias.Size = New SizeU(Unit.Cm(7.499999046325684R), Unit.Cm(0.5000009536743164R))
        Me.txtAulasOuDias.Style.BackgroundColor = Color.Silver
        Me.txtAulasOuDias.Style.BorderColor.Default = Color.Silver
        Me.txtAulasOuDias.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAulasOuDias.Style.Color = Color.Navy
        Me.txtAulasOuDias.Style.Font.Bold = False
        Me.txtAulasOuDias.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAulasOuDias.Style.TextAlign = HorizontalAlign.Center
        Me.txtAulasOuDias.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAulasOuDias.Value = "AULAS"
        '
        'txtAulasOuDiasPrevistas
        '
        Me.txtAulasOuDiasPrevistas.Location = New PointU(Unit.Cm(3.799999713897705R), Unit.Cm(2.8003005981445312R))
        Me.txtAulasOuDiasPrevistas.Name = "txtAulasOuDiasPrevistas"
        Me.txtAulasOuDiasPrevistas.Size = New SizeU(Unit.Cm(2.4997994899749756R), Unit.Cm(0.5000009536743164R))
        Me.txtAulasOuDiasPrevistas.Style.BackgroundColor = Color.Transparent
        Me.txtAulasOuDiasPrevistas.Style.BorderColor.Default = Color.Silver
        Me.txtAulasOuDiasPrevistas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAulasOuDiasPrevistas.Style.Color = Color.Navy
        Me.txtAulasOuDiasPrevistas.Style.Font.Bold = False
        Me.txtAulasOuDiasPrevistas.Style.Font.Size = Unit.Point(9.0R)
        Me.txtAulasOuDiasPrevistas.Style.TextAlign = HorizontalAlign.Center
        Me.txtAulasOuDiasPrevistas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAulasOuDiasPrevistas.Value = "Previstas"
        '
        'txtAulasOuDiasDadas
        '
        Me.txtAulasOuDiasDadas.Location = New PointU(Unit.Cm(6.299999237060547R), Unit.Cm(2.8003005981445312R))
        Me.txtAulasOuDiasDadas.Name = "txtAulasOuDiasDadas"
        Me.txtAulasOuDiasDadas.Size = New SizeU(Unit.Cm(2.5000007152557373R), Unit.Cm(0.4995993971824646R))
        Me.txtAulasOuDiasDadas.Style.BackgroundColor = Color.Transparent
        Me.txtAulasOuDiasDadas.Style.BorderColor.Default = Color.Silver
        Me.txtAulasOuDiasDadas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAulasOuDiasDadas.Style.Color = Color.Navy
        Me.txtAulasOuDiasDadas.Style.Font.Bold = False
        Me.txtAulasOuDiasDadas.Style.Font.Size = Unit.Point(9.0R)
        Me.txtAulasOuDiasDadas.Style.TextAlign = HorizontalAlign.Center
        Me.txtAulasOuDiasDadas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAulasOuDiasDadas.Value = "Dadas"
        '
        'txtAulasOuDiasAssistidas
        '
        Me.txtAulasOuDiasAssistidas.Location = New PointU(Unit.Cm(8.800200462341309R), Unit.Cm(2.800100326538086R))
        Me.txtAulasOuDiasAssistidas.Name = "txtAulasOuDiasAssistidas"
        Me.txtAulasOuDiasAssistidas.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.5000009536743164R))
        Me.txtAulasOuDiasAssistidas.Style.BackgroundColor = Color.Transparent
        Me.txtAulasOuDiasAssistidas.Style.BorderColor.Default = Color.Silver
        Me.txtAulasOuDiasAssistidas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAulasOuDiasAssistidas.Style.Color = Color.Navy
        Me.txtAulasOuDiasAssistidas.Style.Font.Bold = False
        Me.txtAulasOuDiasAssistidas.Style.Font.Size = Unit.Point(9.0R)
        Me.txtAulasOuDiasAssistidas.Style.TextAlign = HorizontalAlign.Center
        Me.txtAulasOuDiasAssistidas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAulasOuDiasAssistidas.Value = "Assistidas"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New PointU(Unit.Cm(16.51291847229004R), Unit.Cm(2.8003005981445312R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New SizeU(Unit.Cm(2.48708176612854R), Unit.Cm(0.4995993971824646R))
        Me.TextBox17.Style.BackgroundColor = Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox17.Style.Color = Color.Navy
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox17.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox17.Value = "Total"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New PointU(Unit.Cm(13.999374389648438R), Unit.Cm(2.8003005981445312R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New SizeU(Unit.Cm(2.5133423805236816R), Unit.Cm(0.4995993971824646R))
        Me.TextBox18.Style.BackgroundColor = Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox18.Style.Color = Color.Navy
        Me.TextBox18.Style.Font.Bold = False
        Me.TextBox18.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox18.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox18.Value = "Injustificadas"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New PointU(Unit.Cm(11.499375343322754R), Unit.Cm(2.8003005981445312R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.4995993971824646R))
        Me.TextBox19.Style.BackgroundColor = Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = BorderType.Solid
        Me.TextBox19.Style.Color = Color.Navy
        Me.TextBox19.Style.Font.Bold = False
        Me.TextBox19.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox19.Style.TextAlign = HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox19.Value = "Justificadas"
        '
        'txtAPrevistas
        '
        Me.txtAPrevistas.Location = New PointU(Unit.Cm(3.799999713897705R), Unit.Cm(3.3005008697509766R))
        Me.txtAPrevistas.Name = "txtAPrevistas"
        Me.txtAPrevistas.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.5000009536743164R))
        Me.txtAPrevistas.Style.BackgroundColor = Color.Transparent
        Me.txtAPrevistas.Style.BorderColor.Default = Color.Silver
        Me.txtAPrevistas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAPrevistas.Style.Color = Color.Black
        Me.txtAPrevistas.Style.Font.Bold = False
        Me.txtAPrevistas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAPrevistas.Style.TextAlign = HorizontalAlign.Center
        Me.txtAPrevistas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAPrevistas.Value = ""
        '
        'txtADadas
        '
        Me.txtADadas.Location = New PointU(Unit.Cm(6.299999237060547R), Unit.Cm(3.300100564956665R))
        Me.txtADadas.Name = "txtADadas"
        Me.txtADadas.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.5004025101661682R))
        Me.txtADadas.Style.BackgroundColor = Color.Transparent
        Me.txtADadas.Style.BorderColor.Default = Color.Silver
        Me.txtADadas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtADadas.Style.Color = Color.Black
        Me.txtADadas.Style.Font.Bold = False
        Me.txtADadas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtADadas.Style.TextAlign = HorizontalAlign.Center
        Me.txtADadas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtADadas.Value = ""
        '
        'txtAAssistidas
        '
        Me.txtAAssistidas.Location = New PointU(Unit.Cm(8.800200462341309R), Unit.Cm(3.3005008697509766R))
        Me.txtAAssistidas.Name = "txtAAssistidas"
        Me.txtAAssistidas.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.5000009536743164R))
        Me.txtAAssistidas.Style.BackgroundColor = Color.Transparent
        Me.txtAAssistidas.Style.BorderColor.Default = Color.Silver
        Me.txtAAssistidas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtAAssistidas.Style.Color = Color.Black
        Me.txtAAssistidas.Style.Font.Bold = False
        Me.txtAAssistidas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtAAssistidas.Style.TextAlign = HorizontalAlign.Center
        Me.txtAAssistidas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtAAssistidas.Value = ""
        '
        'txtFTotal
        '
        Me.txtFTotal.Location = New PointU(Unit.Cm(16.51291847229004R), Unit.Cm(3.300100564956665R))
        Me.txtFTotal.Name = "txtFTotal"
        Me.txtFTotal.Size = New SizeU(Unit.Cm(2.4868814945220947R), Unit.Cm(0.5000009536743164R))
        Me.txtFTotal.Style.BackgroundColor = Color.Transparent
        Me.txtFTotal.Style.BorderColor.Default = Color.Silver
        Me.txtFTotal.Style.BorderStyle.Default = BorderType.Solid
        Me.txtFTotal.Style.Color = Color.Black
        Me.txtFTotal.Style.Font.Bold = False
        Me.txtFTotal.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFTotal.Style.TextAlign = HorizontalAlign.Center
        Me.txtFTotal.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFTotal.Value = ""
        '
        'txtFInjustificadas
        '
        Me.txtFInjustificadas.Location = New PointU(Unit.Cm(13.999374389648438R), Unit.Cm(3.300100564956665R))
        Me.txtFInjustificadas.Name = "txtFInjustificadas"
        Me.txtFInjustificadas.Size = New SizeU(Unit.Cm(2.5133416652679443R), Unit.Cm(0.5000009536743164R))
        Me.txtFInjustificadas.Style.BackgroundColor = Color.Transparent
        Me.txtFInjustificadas.Style.BorderColor.Default = Color.Silver
        Me.txtFInjustificadas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtFInjustificadas.Style.Color = Color.Black
        Me.txtFInjustificadas.Style.Font.Bold = False
        Me.txtFInjustificadas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFInjustificadas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFInjustificadas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFInjustificadas.Value = ""
        '
        'txtFJustificadas
        '
        Me.txtFJustificadas.Location = New PointU(Unit.Cm(11.499375343322754R), Unit.Cm(3.300100564956665R))
        Me.txtFJustificadas.Name = "txtFJustificadas"
        Me.txtFJustificadas.Size = New SizeU(Unit.Cm(2.4997990131378174R), Unit.Cm(0.5000009536743164R))
        Me.txtFJustificadas.Style.BackgroundColor = Color.Transparent
        Me.txtFJustificadas.Style.BorderColor.Default = Color.Silver
        Me.txtFJustificadas.Style.BorderStyle.Default = BorderType.Solid
        Me.txtFJustificadas.Style.Color = Color.Black
        Me.txtFJustificadas.Style.Font.Bold = False
        Me.txtFJustificadas.Style.Font.Size = Unit.Point(8.0R)
        Me.txtFJustificadas.Style.TextAlign = HorizontalAlign.Center
        Me.txtFJustificadas.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFJustificadas.Value = ""
        '
        'GroupFooterSection2
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SD1", FilterOperator.Like, "-"))
        FormattingRule3.Style.Visible = False
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.GroupFooterSection2.Height = Unit.Cm(0.6000000238418579R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupFooterSection2.KeepTogether = False
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New PointU(Unit.Cm(0.02645833231508732R), Unit.Cm(0R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New SizeU(Unit.Cm(18.95604133605957R), Unit.Cm(0.5R))
        Me.HtmlTextBox1.Style.TextAlign = HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""font-size: 9pt; text-align: justify""><span style=""font-size: 9pt; color: #000080"">Síntese Descritiva:</span> {Fields.Data.SD1}</span>"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Unit.Cm(0.699999988079071R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28, Me.TextBox69})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        Me.GroupHeaderSection2.Style.BackgroundColor = Color.Empty
        Me.GroupHeaderSection2.Style.BorderColor.Default = Color.Silver
        Me.GroupHeaderSection2.Style.BorderStyle.Default = BorderType.Dotted
        '
        'TextBox28
        '
        Me.TextBox28.Location = New PointU(Unit.Cm(16.510000228881836R), Unit.Cm(0.0035123825073242188R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New SizeU(Unit.Cm(2.48708176612854R), Unit.Cm(0.596790075302124R))
        Me.TextBox28.Style.BackgroundColor = Color.Silver
        Me.TextBox28.Style.BorderColor.Default = Color.Silver
        Me.TextBox28.Style.Color = Color.Navy
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox28.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox28.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox28.Value = "= Fields.Data.Classif_Disc"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New PointU(Unit.Cm(0R), Unit.Cm(0.0035123825073242188R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New SizeU(Unit.Cm(16.48625946044922R), Unit.Cm(0.5967890620231628R))
        Me.TextBox69.Style.BackgroundColor = Color.Silver
        Me.TextBox69.Style.BorderColor.Default = Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = BorderType.Dotted
        Me.TextBox69.Style.Color = Color.Navy
        Me.TextBox69.Style.Font.Bold = False
        Me.TextBox69.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox69.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox69.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox69.Value = "= Fields.Data.Disc1"
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Unit.Cm(0R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.GroupFooterSection3.Style.Visible = False
        '
        'GroupHeaderSectionDominio
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraDominio", FilterOperator.Equal, "False"))
        FormattingRule4.Style.Visible = False
        Me.GroupHeaderSectionDominio.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.GroupHeaderSectionDominio.Height = Unit.Cm(0.5001000761985779R)
        Me.GroupHeaderSectionDominio.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox49})
        Me.GroupHeaderSectionDominio.Name = "GroupHeaderSectionDominio"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New PointU(Unit.Cm(-4.420242394331808E-09R), Unit.Cm(0.00010012308484874666R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New SizeU(Unit.Cm(18.963125228881836R), Unit.Cm(0.5R))
        Me.TextBox49.Style.BorderColor.Default = Color.LightGray
        Me.TextBox49.Style.BorderStyle.Default = BorderType.Dotted
        Me.TextBox49.Style.Color = Color.Navy
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox49.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.Data.Dominio"
        '
        'SubReportAvaliacaoGlobal
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", FilterOperator.Equal, "False"))
        FormattingRule5.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.SubReportAvaliacaoGlobal.Location = New PointU(Unit.Cm(0R), Unit.Cm(-6.308157907142231E-08R))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        InstanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = InstanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.7999995946884155R))
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Unit.Cm(2.799999713897705R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New PointU(Unit.Cm(8.59999942779541R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New SizeU(Unit.Cm(1.7400000095367432R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New SizeU(Unit.Cm(18.999799728393555R), Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.5R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = Color.Navy
        Me.Shape1.Style.BorderColor.Default = Color.Blue
        Me.Shape1.Style.Color = Color.Navy
        Me.Shape1.Style.LineWidth = Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.632291555404663R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New SizeU(Unit.Cm(19.0R), Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = Color.Silver
        Me.Shape2.Style.BorderColor.Default = Color.Blue
        Me.Shape2.Style.Color = Color.Silver
        Me.Shape2.Style.LineWidth = Unit.Point(1.0R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New PointU(Unit.Cm(0.4000000059604645R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New PointU(Unit.Cm(14.789999961853027R), Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New SizeU(Unit.Cm(3.809999942779541R), Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = ImageSizeMode.ScaleProportional
        '
        'detail
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = '' And Fields.Data.Classificacao = '-', True, False)", FilterOperator.Equal, "True"))
        FormattingRule6.Style.Visible = False
        FormattingRule7.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = '-', True, False)", FilterOperator.Equal, "True"))
        FormattingRule7.Style.Visible = False
        FormattingRule8.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = '', True, False)", FilterOperator.Equal, "True"))
        FormattingRule8.Style.Visible = False
        FormattingRule9.Filters.Add(New Telerik.Reporting.Filter("= Fields.Data.Classificacao", FilterOperator.Like, "-"))
        FormattingRule9.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6, FormattingRule7, FormattingRule8, FormattingRule9})
        Me.detail.Height = Unit.Cm(0.658649206161499R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.Panel1.Location = New PointU(Unit.Cm(0.245206817984581R), Unit.Cm(0.07000000029802322R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New SizeU(Unit.Cm(18.71791648864746R), Unit.Cm(0.5187667608261108R))
        Me.Panel1.Style.BorderColor.Default = Color.Silver
        Me.Panel1.Style.BorderStyle.Default = BorderType.Solid
        '
        'TextBox48
        '
        Me.TextBox48.Location = New PointU(Unit.Cm(0.04820576682686806R), Unit.Cm(0.018867280334234238R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New SizeU(Unit.Cm(13.760135650634766R), Unit.Cm(0.4998992085456848R))
        Me.TextBox48.Style.BorderColor.Default = Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Left = BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Right = BorderType.Dotted
        Me.TextBox48.Style.Color = Color.Black
        Me.TextBox48.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = HorizontalAlign.Justify
        Me.TextBox48.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New PointU(Unit.Cm(13.808541297912598R), Unit.Cm(0R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New SizeU(Unit.Cm(4.889999866485596R), Unit.Cm(0.5R))
        Me.TextBox47.Style.BorderColor.Default = Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Left = BorderType.Dotted
        Me.TextBox47.Style.Color = Color.Navy
        Me.TextBox47.Style.Font.Size = Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox47.TextWrap = False
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Unit.Cm(2.7000012397766113R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape3, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Panel3, Panel2, Me.TextBox66, Me.TextBox164})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'Shape3
        '
        Me.Shape3.Anchoring = CType(((AnchoringStyles.Bottom Or AnchoringStyles.Left) Or AnchoringStyles.Right), AnchoringStyles)
        Me.Shape3.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.100001573562622R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New SizeU(Unit.Cm(18.908729553222656R), Unit.Cm(0.22750979661941528R))
        Me.Shape3.Stretch = True
        Me.Shape3.Style.Color = Color.Silver
        Me.Shape3.Style.LineColor = Color.Silver
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Right), AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New PointU(Unit.Cm(15.996866226196289R), Unit.Cm(1.4016684293746948R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Right), AnchoringStyles)
        Me.txtFaxEscola.CanShrink = False
        Me.txtFaxEscola.Location = New PointU(Unit.Cm(16.0R), Unit.Cm(1.8018666505813599R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New SizeU(Unit.Cm(2.999999761581421R), Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Right), AnchoringStyles)
        Me.txtEmailEscola.CanShrink = True
        Me.txtEmailEscola.Location = New PointU(Unit.Cm(9.998950958251953R), Unit.Cm(2.202064037322998R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New SizeU(Unit.Cm(9.001049041748047R), Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Left), AnchoringStyles)
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New PointU(Unit.Cm(0R), Unit.Cm(1.4016684293746948R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New SizeU(Unit.Cm(3.0R), Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((AnchoringStyles.Bottom Or AnchoringStyles.Left), AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New PointU(Unit.Cm(3.0R), Unit.Cm(1.4016684293746948R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New SizeU(Unit.Cm(12.996665000915527R), Unit.Cm(0.8001975417137146R))
        Me.txtMoradaEscola.Style.Color = Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'TextBox66
        '
        Me.TextBox66.Anchoring = AnchoringStyles.Bottom
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New PointU(Unit.Cm(0R), Unit.Cm(2.2020645141601562R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New SizeU(Unit.Cm(2.4810495376586914R), Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox66.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Anchoring = AnchoringStyles.Bottom
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New PointU(Unit.Cm(2.4812498092651367R), Unit.Cm(2.2020645141601562R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New SizeU(Unit.Cm(4.71875R), Unit.Cm(0.4000002145767212R))
        Me.TextBox164.Style.Color = Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Unit.Point(10.0R)
        Me.TextBox164.Style.TextAlign = HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(EB061.Source)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Unit.Cm(4.699999809265137R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigoPostal, Me.txtLocalidade, Me.txtMorada, Me.txtEncEducacao, Me.TextBox27})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New PointU(Unit.Cm(9.503133773803711R), Unit.Cm(4.10080099105835R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New SizeU(Unit.Cm(9.482502937316895R), Unit.Cm(0.4000000059604645R))
        Me.txtCodigoPostal.Style.Color = Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Unit.Point(9.0R)
        Me.txtCodigoPostal.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtCodigoPostal.Value = ""
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Location = New PointU(Unit.Cm(9.503133773803711R), Unit.Cm(3.7006008625030518R))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New SizeU(Unit.Cm(9.482502937316895R), Unit.Cm(0.4000000059604645R))
        Me.txtLocalidade.Style.Color = Color.Black
        Me.txtLocalidade.Style.Font.Size = Unit.Point(9.0R)
        Me.txtLocalidade.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtLocalidade.Value = ""
        '
        'txtMorada
        '
        Me.txtMorada.Location = New PointU(Unit.Cm(9.5R), Unit.Cm(3.3004000186920166R))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New SizeU(Unit.Cm(9.482502937316895R), Unit.Cm(0.4000000059604645R))
        Me.txtMorada.Style.Color = Color.Black
        Me.txtMorada.Style.Font.Size = Unit.Point(9.0R)
        Me.txtMorada.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtMorada.Value = ""
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Location = New PointU(Unit.Cm(9.503133773803711R), Unit.Cm(2.9001998901367188R))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New SizeU(Unit.Cm(9.482502937316895R), Unit.Cm(0.4000000059604645R))
        Me.txtEncEducacao.Style.Color = Color.Black
        Me.txtEncEducacao.Style.Font.Size = Unit.Point(9.0R)
        Me.txtEncEducacao.Style.VerticalAlign = VerticalAlign.Middle
        Me.txtEncEducacao.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New PointU(Unit.Cm(9.5R), Unit.Cm(2.500000238418579R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New SizeU(Unit.Cm(9.482502937316895R), Unit.Cm(0.4000000059604645R))
        Me.TextBox27.Style.Color = Color.Black
        Me.TextBox27.Style.Font.Size = Unit.Point(9.0R)
        Me.TextBox27.Style.VerticalAlign = VerticalAlign.Middle
        Me.TextBox27.Value = "Exmo(s) Senhor(es)"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Unit.Cm(0.9999992251396179R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAvaliacaoGlobal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'EB061
        '
        Me.DataSource = Me.ObjectDataSource1
        Grupo5.GroupFooter = Me.GroupFooterSection5
        Grupo5.GroupHeader = Me.GroupHeaderSection5
        Grupo5.Name = "Group5"
        Grupo4.GroupFooter = Me.GroupFooterSection4
        Grupo4.GroupHeader = Me.GroupHeaderSection4
        Grupo4.Name = "Group4"
        Grupo1.GroupFooter = Me.GroupFooterSection1
        Grupo1.GroupHeader = Me.GroupHeaderSection1
        Grupo1.Name = "Group1"
        Grupo2.GroupFooter = Me.GroupFooterSection2
        Grupo2.GroupHeader = Me.GroupHeaderSection2
        Grupo2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disc1"))
        Grupo2.GroupKeepTogether = GroupKeepTogether.All
        Grupo2.Name = "Group2"
        Grupo3.GroupFooter = Me.GroupFooterSection3
        Grupo3.GroupHeader = Me.GroupHeaderSectionDominio
        Grupo3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        Grupo3.Name = "Group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Grupo5, Grupo4, Grupo1, Grupo2, Grupo3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSectionDominio, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB061"
        Me.PageSettings.Margins = New MarginsU(Unit.Mm(10.0R), Unit.Mm(10.0R), Unit.Mm(0R), Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = Color.White
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Unit.Cm(19.0R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtAulasOuDiasPrevistas As Telerik.Reporting.TextBox
    Friend WithEvents txtAulasOuDiasDadas As Telerik.Reporting.TextBox
    Friend WithEvents txtAulasOuDiasAssistidas As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents Group1 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents GroupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Group2 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Group3 As Telerik.Reporting.Group
    Friend WithEvents GroupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtEncEducacao As Telerik.Reporting.TextBox
    Private WithEvents txtMorada As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidade As Telerik.Reporting.TextBox
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    Private WithEvents txtAPrevistas As Telerik.Reporting.TextBox
    Private WithEvents txtADadas As Telerik.Reporting.TextBox
    Private WithEvents txtAAssistidas As Telerik.Reporting.TextBox
    Private WithEvents txtFJustificadas As Telerik.Reporting.TextBox
    Private WithEvents txtCicloEnsino As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoPeriodo As Telerik.Reporting.TextBox
    Private WithEvents txtAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtFInjustificadas As Telerik.Reporting.TextBox
    Private WithEvents txtFTotal As Telerik.Reporting.TextBox
    Private WithEvents txtMedidasApoio As Telerik.Reporting.TextBox
    Private WithEvents txtAlineas As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents TextBox49 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Private WithEvents GroupHeaderSectionDominio As Telerik.Reporting.GroupHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents TextBox52 As Telerik.Reporting.TextBox
    Private WithEvents ParametroAvaliacao1 As Global.Relatorios.Alunos.ParametroAvaliacao
    Private WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents SubReportAvaliacaoGlobal As Telerik.Reporting.SubReport
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents GroupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents Shape3 As Telerik.Reporting.Shape
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents GroupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Private WithEvents GroupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Private WithEvents GroupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txtAulasOuDias As Telerik.Reporting.TextBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents txtApreciacaoGlobal As Telerik.Reporting.HtmlTextBox

End Class
End Namespace
