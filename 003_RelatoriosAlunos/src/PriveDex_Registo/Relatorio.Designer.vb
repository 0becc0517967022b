Namespace Relatorios.Alunos.PriveDex_Registo
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'Required by the Telerik Reporting Designer
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents pnlDocente As Telerik.Reporting.Panel
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents pnlDirecao As Telerik.Reporting.Panel
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox117 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection3 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection3 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection4 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection4 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection5 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection5 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents PictureBox1 As Telerik.Reporting.PictureBox
    Friend WithEvents groupHeaderSection6 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents groupFooterSection6 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    'Required by the Telerik Reporting Designer
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim FormattingRule1 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As New Telerik.Reporting.TableGroup()
        Dim InstanceReportSource1 As New Telerik.Reporting.InstanceReportSource()
        Dim group As New Telerik.Reporting.Group()
        Dim group1 As New Telerik.Reporting.Group()
        Dim group2 As New Telerik.Reporting.Group()
        Dim group4 As New Telerik.Reporting.Group()
        Dim group5 As New Telerik.Reporting.Group()
        Dim group3 As New Telerik.Reporting.Group()
        Dim group6 As New Telerik.Reporting.Group()
        Dim Shape1 As New Telerik.Reporting.Shape()
        Dim Shape3 As New Telerik.Reporting.Shape()
        Dim styleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.pnlDirecao = New Telerik.Reporting.Panel()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.pnlDocente = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' groupFooterSection1
        ' 
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.32000070810317993R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        ' 
        ' groupHeaderSection1
        ' 
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        ' 
        ' TextBox12
        ' 
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.00029976366204209626R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5996994972229004R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox12.Value = "Ano letivo: {=Fields.AnoLetivo}"
        ' 
        ' TextBox13
        ' 
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.00029996552621014416R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0996997356414795R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox13.Value = "N.º Registo:"
        ' 
        ' TextBox14
        ' 
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0004021072236355394R), Telerik.Reporting.Drawing.Unit.Cm(0.665833055973053R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.899599075317383R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox14.Value = "Data: {=Fields.Data.ToString(""dd-MM-yyyy"")}  Hora: {=Fields.Data.ToString(""HH:mm""" &
            ")}"
        ' 
        ' TextBox15
        ' 
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.665833055973053R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5994985103607178R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox15.Value = "{=Fields.Periodo}º Período"
        ' 
        ' TextBox16
        ' 
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.1002004146575928R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899800419807434R), Telerik.Reporting.Drawing.Unit.Cm(0.5999994874000549R))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Value = "=Fields.NumeroRegisto"
        ' 
        ' groupFooterSection
        ' 
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.4199994206428528R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        ' 
        ' groupHeaderSection
        ' 
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox2, Me.PictureBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.None
        ' 
        ' TextBox1
        ' 
        Me.TextBox1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Aluno"
        ' 
        ' TextBox3
        ' 
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(1.265533208847046R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.999496459960938R), Telerik.Reporting.Drawing.Unit.Cm(0.5995995998382568R))
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Nome: {=Fields.AlunoNome}"
        ' 
        ' TextBox4
        ' 
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.865333080291748R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5995995998382568R))
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Turma: {=Fields.Turma}"
        ' 
        ' TextBox5
        ' 
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.46513295173645R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5995995998382568R))
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Tempo letivo: {=Fields.TempoLetivo}"
        ' 
        ' TextBox2
        ' 
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0004021072236355394R), Telerik.Reporting.Drawing.Unit.Cm(0.6657333970069885R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.39959716796875R), Telerik.Reporting.Drawing.Unit.Cm(0.5995995998382568R))
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "Processo: {=Fields.AlunoProcesso}"
        ' 
        ' PictureBox1
        ' 
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.AlunoFoto"))
        Me.PictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.PictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' 
        ' groupFooterSection2
        ' 
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.32000231742858887R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        ' 
        ' groupHeaderSection2
        ' 
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6998006105422974R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.None
        ' 
        ' TextBox6
        ' 
        Me.TextBox6.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox6.Style.Font.Bold = False
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Encaminhamento ({=Fields.EncaminhamentoTipo})"
        ' 
        ' groupFooterSection4
        ' 
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.Visible = False
        ' 
        ' groupHeaderSection4
        ' 
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.EncaminhadoPorDocente", Telerik.Reporting.FilterOperator.Equal, "True"))
        FormattingRule1.Style.Visible = False
        Me.groupHeaderSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlDirecao})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        ' 
        ' pnlDirecao
        ' 
        Me.pnlDirecao.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlDirecao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11})
        Me.pnlDirecao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlDirecao.Name = "pnlDirecao"
        Me.pnlDirecao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R))
        ' 
        ' TextBox10
        ' 
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.999497413635254R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Tipo: {=Fields.EncaminhamentoDirecaoTipo}"
        ' 
        ' TextBox11
        ' 
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.7001001834869385R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.999497413635254R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Obs.: {=Fields.EncaminhamentoDirecaoObs}"
        ' 
        ' groupFooterSection5
        ' 
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.39999905228614807R)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.Visible = False
        ' 
        ' groupHeaderSection5
        ' 
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.EncaminhadoPorDocente", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        Me.groupHeaderSection5.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543R)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlDocente})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        ' 
        ' pnlDocente
        ' 
        Me.pnlDocente.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlDocente.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox8, Me.TextBox9})
        Me.pnlDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlDocente.Name = "pnlDocente"
        Me.pnlDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(1.4001002311706543R))
        ' 
        ' TextBox8
        ' 
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.999497413635254R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Docente: {=Fields.EncaminhamentoDocente}"
        ' 
        ' TextBox9
        ' 
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R), Telerik.Reporting.Drawing.Unit.Cm(0.7002003192901611R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.999497413635254R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "Disciplina: {=Fields.EncaminhamentoDisciplina}"
        ' 
        ' groupFooterSection3
        ' 
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.3201993405818939R)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = False
        ' 
        ' groupHeaderSection3
        ' 
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2998011112213135R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox17, Me.Table1})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.None
        ' 
        ' TextBox17
        ' 
        Me.TextBox17.Docking = Telerik.Reporting.DockingStyle.Top
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox17.Style.Font.Bold = False
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Intervenientes"
        ' 
        ' Table1
        ' 
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Intervenientes"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.261251449584961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(14.738747596740723R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox23)
        tableGroup1.Name = "tableGroup"
        tableGroup2.Name = "tableGroup2"
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.TextBox23})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.Table1.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(5R)
        ' 
        ' TextBox23
        ' 
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.738747596740723R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox23.Value = "=Fields.Nome"
        ' 
        ' TextBox20
        ' 
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4385416507720947R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.6656327843666077R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox20.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.Color = System.Drawing.Color.White
        Me.TextBox20.Style.Font.Bold = True
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "Centro Educativo - PriveDex (Diagnóstico, Acompanhamento, Reflexão)"
        ' 
        ' TextBox21
        ' 
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.052797164767980576R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.447001457214355R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "{=Fields.AlunoProcesso} - {=Fields.AlunoNome}"
        ' 
        ' pageHeaderSection1
        ' 
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox18})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        Me.pageHeaderSection1.Style.Visible = True
        ' 
        ' pbLogoDireita
        ' 
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763750076293945R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' 
        ' pbLogoEsquerda
        ' 
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        ' 
        ' txtNomeEscola
        ' 
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5875996351242065R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        ' 
        ' pbLogoCentral
        ' 
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958969116211R), Telerik.Reporting.Drawing.Unit.Cm(9.992122068069875E-05R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        ' 
        ' detail
        ' 
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(2R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1})
        Me.detail.Name = "detail"
        ' 
        ' SubReport1
        ' 
        Me.SubReport1.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.SubReport1.Name = "SubReport1"
        InstanceReportSource1.ReportDocument = Nothing
        Me.SubReport1.ReportSource = InstanceReportSource1
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Inch(2R))
        ' 
        ' pageFooterSection1
        ' 
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7398943305015564R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.TextBox117})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.Visible = True
        ' 
        ' TextBox66
        ' 
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.13989455997943878R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.357083797454834R), Telerik.Reporting.Drawing.Unit.Cm(0.44925427436828613R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em: {= Now()}"
        ' 
        ' TextBox117
        ' 
        Me.TextBox117.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0004021072236355394R), Telerik.Reporting.Drawing.Unit.Cm(0.09063722938299179R))
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4903247356414795R), Telerik.Reporting.Drawing.Unit.Cm(0.4985139071941376R))
        Me.TextBox117.Style.Color = System.Drawing.Color.Gray
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "= Fields.IDRelatorio"
        ' 
        ' ReportHeaderSection1
        ' 
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.200000047683716R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Shape1, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtNomeEscola, Shape3, Me.TextBox20})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        ' 
        ' groupHeaderSection6
        ' 
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.20029623806476593R)
        Me.groupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        ' 
        ' groupFooterSection6
        ' 
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        Me.groupFooterSection6.Name = "groupFooterSection6"
        ' 
        ' Panel1
        ' 
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.DimGray
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.Panel1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        ' 
        ' TextBox18
        ' 
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.0001000221527647227R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.2357497215271R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "N.º Registo:{=Fields.NumeroRegisto}"
        ' 
        ' TextBox19
        ' 
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.261251926422119R), Telerik.Reporting.Drawing.Unit.Cm(0.6349999904632568R))
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox19.Value = "=Fields.Tipo"
        ' 
        ' group
        ' 
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        ' 
        ' group1
        ' 
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Name = "group1"
        ' 
        ' group2
        ' 
        group2.GroupFooter = Me.groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Name = "group2"
        ' 
        ' group4
        ' 
        group4.GroupFooter = Me.groupFooterSection4
        group4.GroupHeader = Me.groupHeaderSection4
        group4.Name = "group4"
        ' 
        ' group5
        ' 
        group5.GroupFooter = Me.groupFooterSection5
        group5.GroupHeader = Me.groupHeaderSection5
        group5.Name = "group5"
        ' 
        ' group3
        ' 
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.groupHeaderSection3
        group3.Name = "group3"
        ' 
        ' group6
        ' 
        group6.GroupFooter = Me.groupFooterSection6
        group6.GroupHeader = Me.groupHeaderSection6
        group6.Name = "group6"
        ' 
        ' Shape1
        ' 
        Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1385414600372314R))
        Shape1.Name = "Shape1"
        Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape1.Style.Color = System.Drawing.Color.Navy
        Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        ' 
        ' Shape3
        ' 
        Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.288541555404663R))
        Shape3.Name = "Shape3"
        Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Shape3.Style.BackgroundColor = System.Drawing.Color.Silver
        Shape3.Style.BorderColor.Default = System.Drawing.Color.Blue
        Shape3.Style.Color = System.Drawing.Color.Silver
        Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        ' 
        ' PriveDex_Registo
        ' 
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group, group2, group4, group5, group3, group6})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection3, Me.groupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.groupHeaderSection6, Me.groupFooterSection6})
        Me.Name = "PriveDex_Registo"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
