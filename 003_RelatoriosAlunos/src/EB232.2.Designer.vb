Option Strict Off
Option Explicit On
Namespace Relatorios.Alunos
Partial Public Class EB232
    Inherits Telerik.Reporting.Report

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group5 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox_AvalFinalLabel = New Telerik.Reporting.TextBox()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtNProcesso = New Telerik.Reporting.TextBox()
        Me.lblNumeroAluno = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.pnlSeparadorSG = New Telerik.Reporting.Panel()
        Me.txtLblSintesesGlobais = New Telerik.Reporting.TextBox()
        Me.pnlSG_1P = New Telerik.Reporting.Panel()
        Me.txtSG_1P = New Telerik.Reporting.TextBox()
        Me.txtSinteseGlobal1P = New Telerik.Reporting.TextBox()
        Me.pnlSG_2P = New Telerik.Reporting.Panel()
        Me.txtSG_2P = New Telerik.Reporting.TextBox()
        Me.txtSinteseGlobal2P = New Telerik.Reporting.TextBox()
        Me.pnlSG_3P = New Telerik.Reporting.Panel()
        Me.txtSG_3P = New Telerik.Reporting.TextBox()
        Me.txtSinteseGlobal3P = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.pnlAvaliacao = New Telerik.Reporting.Panel()
        Me.txtSuperHdrAvaliacao = New Telerik.Reporting.TextBox()
        Me.txt_3P = New Telerik.Reporting.TextBox()
        Me.txt_2P = New Telerik.Reporting.TextBox()
        Me.txt_1P = New Telerik.Reporting.TextBox()
        Me.pnlFaltas = New Telerik.Reporting.Panel()
        Me.TextBox_FaltasHdr = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.txtLblSinteses = New Telerik.Reporting.TextBox()
        Me.pnlS_1P = New Telerik.Reporting.Panel()
        Me.txtS_1P = New Telerik.Reporting.TextBox()
        Me.htmlSintese1P = New Telerik.Reporting.HtmlTextBox()
        Me.pnlS_2P = New Telerik.Reporting.Panel()
        Me.txtS_2P = New Telerik.Reporting.TextBox()
        Me.htmlSintese2P = New Telerik.Reporting.HtmlTextBox()
        Me.pnlS_3P = New Telerik.Reporting.Panel()
        Me.txtS_3P = New Telerik.Reporting.TextBox()
        Me.htmlSintese3P = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtVal_3P = New Telerik.Reporting.TextBox()
        Me.txtVal_2P = New Telerik.Reporting.TextBox()
        Me.txtVal_1P = New Telerik.Reporting.TextBox()
        Me.txtValI = New Telerik.Reporting.TextBox()
        Me.txtValJ = New Telerik.Reporting.TextBox()
        Me.txtDiscNome = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.txtDominio = New Telerik.Reporting.TextBox()
        Me.txtClassDominio = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pnlParametro = New Telerik.Reporting.Panel()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.Panel_DT_Footer = New Telerik.Reporting.Panel()
        Me.txtDtSig = New Telerik.Reporting.TextBox()
        Me.txtDtData = New Telerik.Reporting.TextBox()
        Me.Panel_EE_Footer = New Telerik.Reporting.Panel()
        Me.txtEeSig = New Telerik.Reporting.TextBox()
        Me.txtEeData = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtClassificacao3P = New Telerik.Reporting.TextBox()
        Me.txtClassificacao2P = New Telerik.Reporting.TextBox()
        Me.txtClassificacao1P = New Telerik.Reporting.TextBox()
        Me.txtParametro = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R)
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox_AvalFinalLabel, Me.txtTransita})
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'TextBox_AvalFinalLabel
        '
        Me.TextBox_AvalFinalLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.TextBox_AvalFinalLabel.Name = "TextBox_AvalFinalLabel"
        Me.TextBox_AvalFinalLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.8999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox_AvalFinalLabel.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox_AvalFinalLabel.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox_AvalFinalLabel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox_AvalFinalLabel.Style.Color = System.Drawing.Color.White
        Me.TextBox_AvalFinalLabel.Style.Font.Bold = True
        Me.TextBox_AvalFinalLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox_AvalFinalLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox_AvalFinalLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox_AvalFinalLabel.Value = "Avaliacao final de ano ou ciclo:"
        '
        'txtTransita
        '
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.9001994132995605R), Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.099801063537598R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtTransita.Style.Color = System.Drawing.Color.Silver
        Me.txtTransita.Style.Font.Bold = True
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.3000004291534424R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNProcesso, Me.lblNumeroAluno, Me.txtAnoLetivoPeriodo, Me.TextBox10, Me.txtNomeAluno, Me.htmlTurma})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = True
        '
        'TextBox7
        '
        Me.TextBox7.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "REGISTO ANUAL DE AVALIAÇÕES"
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtCicloEnsino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'txtNProcesso
        '
        Me.txtNProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0639004707336426R), Telerik.Reporting.Drawing.Unit.Cm(1.487769603729248R))
        Me.txtNProcesso.Name = "txtNProcesso"
        Me.txtNProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.93609905242920R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003814697266R))
        Me.txtNProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNProcesso.Style.Color = System.Drawing.Color.Black
        Me.txtNProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtNProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNProcesso.Value = ""
        '
        'lblNumeroAluno
        '
        Me.lblNumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.941999912261963R), Telerik.Reporting.Drawing.Unit.Cm(1.3422003984451294R))
        Me.lblNumeroAluno.Name = "lblNumeroAluno"
        Me.lblNumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.74556964635849R))
        Me.lblNumeroAluno.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.lblNumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.lblNumeroAluno.Style.Color = System.Drawing.Color.Navy
        Me.lblNumeroAluno.Style.Font.Bold = True
        Me.lblNumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.lblNumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.lblNumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.lblNumeroAluno.Value = "N.º Processo"
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.CanGrow = False
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.79199999570846558R))
        Me.txtAnoLetivoPeriodo.Multiline = True
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.941999912261963R), Telerik.Reporting.Drawing.Unit.Cm(0.79199999570846558R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0640001296997070R), Telerik.Reporting.Drawing.Unit.Cm(0.79199999570846558R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.935999870300293R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003814697266R))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'htmlTurma
        '
        Me.htmlTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.487769603729248R))
        Me.htmlTurma.Name = "htmlTurma"
        Me.htmlTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.htmlTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.htmlTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlTurma.Style.Color = System.Drawing.Color.Navy
        Me.htmlTurma.Style.Font.Bold = True
        Me.htmlTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.htmlTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.htmlTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlTurma.Value = ""
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(2.7438666820526123R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlSeparadorSG, Me.txtLblSintesesGlobais, Me.pnlSG_1P, Me.pnlSG_2P, Me.pnlSG_3P})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.GroupFooterSection5.Style.BackgroundColor = System.Drawing.Color.White
        Me.GroupFooterSection5.Style.Visible = True
        '
        'pnlSeparadorSG
        '
        Me.pnlSeparadorSG.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlSeparadorSG.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlSeparadorSG.Name = "pnlSeparadorSG"
        Me.pnlSeparadorSG.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.39386743307113647R))
        '
        'txtLblSintesesGlobais
        '
        Me.txtLblSintesesGlobais.CanGrow = True
        Me.txtLblSintesesGlobais.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtLblSintesesGlobais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.39386743307113647R))
        Me.txtLblSintesesGlobais.Name = "txtLblSintesesGlobais"
        Me.txtLblSintesesGlobais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtLblSintesesGlobais.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtLblSintesesGlobais.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLblSintesesGlobais.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtLblSintesesGlobais.Style.Color = System.Drawing.Color.White
        Me.txtLblSintesesGlobais.Style.Font.Bold = True
        Me.txtLblSintesesGlobais.Style.Font.Italic = True
        Me.txtLblSintesesGlobais.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtLblSintesesGlobais.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLblSintesesGlobais.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLblSintesesGlobais.Style.Visible = True
        Me.txtLblSintesesGlobais.TextWrap = True
        Me.txtLblSintesesGlobais.Value = "SINTESES GLOBAIS"
        '
        'pnlSG_1P
        '
        Me.pnlSG_1P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlSG_1P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSG_1P, Me.txtSinteseGlobal1P})
        Me.pnlSG_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.89386743307113647R))
        Me.pnlSG_1P.Name = "pnlSG_1P"
        Me.pnlSG_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtSG_1P
        '
        Me.txtSG_1P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSG_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSG_1P.Name = "txtSG_1P"
        Me.txtSG_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSG_1P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtSG_1P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtSG_1P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtSG_1P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtSG_1P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_1P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_1P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_1P.Style.Color = System.Drawing.Color.Black
        Me.txtSG_1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSG_1P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSG_1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSG_1P.Value = ""
        '
        'txtSinteseGlobal1P
        '
        Me.txtSinteseGlobal1P.CanGrow = True
        Me.txtSinteseGlobal1P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtSinteseGlobal1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSinteseGlobal1P.Name = "txtSinteseGlobal1P"
        Me.txtSinteseGlobal1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSinteseGlobal1P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSinteseGlobal1P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal1P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal1P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal1P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal1P.Style.Color = System.Drawing.Color.Black
        Me.txtSinteseGlobal1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtSinteseGlobal1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSinteseGlobal1P.Value = ""
        '
        'pnlSG_2P
        '
        Me.pnlSG_2P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlSG_2P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSG_2P, Me.txtSinteseGlobal2P})
        Me.pnlSG_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4438674449920654R))
        Me.pnlSG_2P.Name = "pnlSG_2P"
        Me.pnlSG_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtSG_2P
        '
        Me.txtSG_2P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSG_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSG_2P.Name = "txtSG_2P"
        Me.txtSG_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSG_2P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtSG_2P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtSG_2P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtSG_2P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtSG_2P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_2P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_2P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_2P.Style.Color = System.Drawing.Color.Black
        Me.txtSG_2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSG_2P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSG_2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSG_2P.Value = ""
        '
        'txtSinteseGlobal2P
        '
        Me.txtSinteseGlobal2P.CanGrow = True
        Me.txtSinteseGlobal2P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtSinteseGlobal2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSinteseGlobal2P.Name = "txtSinteseGlobal2P"
        Me.txtSinteseGlobal2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSinteseGlobal2P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSinteseGlobal2P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal2P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal2P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal2P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal2P.Style.Color = System.Drawing.Color.Black
        Me.txtSinteseGlobal2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtSinteseGlobal2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSinteseGlobal2P.Value = ""
        '
        'pnlSG_3P
        '
        Me.pnlSG_3P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlSG_3P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSG_3P, Me.txtSinteseGlobal3P})
        Me.pnlSG_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9938673973083496R))
        Me.pnlSG_3P.Name = "pnlSG_3P"
        Me.pnlSG_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtSG_3P
        '
        Me.txtSG_3P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtSG_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSG_3P.Name = "txtSG_3P"
        Me.txtSG_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSG_3P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtSG_3P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtSG_3P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtSG_3P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtSG_3P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_3P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_3P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSG_3P.Style.Color = System.Drawing.Color.Black
        Me.txtSG_3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtSG_3P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSG_3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSG_3P.Value = ""
        '
        'txtSinteseGlobal3P
        '
        Me.txtSinteseGlobal3P.CanGrow = True
        Me.txtSinteseGlobal3P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtSinteseGlobal3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtSinteseGlobal3P.Name = "txtSinteseGlobal3P"
        Me.txtSinteseGlobal3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtSinteseGlobal3P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSinteseGlobal3P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal3P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal3P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtSinteseGlobal3P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSinteseGlobal3P.Style.Color = System.Drawing.Color.Black
        Me.txtSinteseGlobal3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtSinteseGlobal3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSinteseGlobal3P.Value = ""
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(1.0004982948303223R)
        Me.GroupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlAvaliacao, Me.pnlFaltas})
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.PrintOnEveryPage = True
        Me.GroupHeaderSection5.Style.Visible = True
        '
        'pnlAvaliacao
        '
        Me.pnlAvaliacao.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSuperHdrAvaliacao, Me.txt_3P, Me.txt_2P, Me.txt_1P})
        Me.pnlAvaliacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49990177154541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlAvaliacao.Name = "pnlAvaliacao"
        Me.pnlAvaliacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5000987052917480R), Telerik.Reporting.Drawing.Unit.Cm(1.0004982948303223R))
        '
        'txtSuperHdrAvaliacao
        '
        Me.txtSuperHdrAvaliacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00009947713260771707R))
        Me.txtSuperHdrAvaliacao.Name = "txtSuperHdrAvaliacao"
        Me.txtSuperHdrAvaliacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.50009822845459R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSuperHdrAvaliacao.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtSuperHdrAvaliacao.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSuperHdrAvaliacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtSuperHdrAvaliacao.Style.Color = System.Drawing.Color.White
        Me.txtSuperHdrAvaliacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtSuperHdrAvaliacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSuperHdrAvaliacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSuperHdrAvaliacao.Value = "Avaliacao"
        '
        'txt_3P
        '
        Me.txt_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0000984668731689R), Telerik.Reporting.Drawing.Unit.Cm(0.50000047683715820R))
        Me.txt_3P.Name = "txt_3P"
        Me.txt_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50019943714141846R))
        Me.txt_3P.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txt_3P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_3P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_3P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_3P.Style.Color = System.Drawing.Color.White
        Me.txt_3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txt_3P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_3P.Value = ""
        '
        'txt_2P
        '
        Me.txt_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5001990795135498R), Telerik.Reporting.Drawing.Unit.Cm(0.50029891729354858R))
        Me.txt_2P.Name = "txt_2P"
        Me.txt_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50019943714141846R))
        Me.txt_2P.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txt_2P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_2P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_2P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_2P.Style.Color = System.Drawing.Color.White
        Me.txt_2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txt_2P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_2P.Value = ""
        '
        'txt_1P
        '
        Me.txt_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.50000047683715820R))
        Me.txt_1P.Name = "txt_1P"
        Me.txt_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txt_1P.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txt_1P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txt_1P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_1P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txt_1P.Style.Color = System.Drawing.Color.White
        Me.txt_1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txt_1P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txt_1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_1P.Value = ""
        '
        'pnlFaltas
        '
        Me.pnlFaltas.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox_FaltasHdr, Me.TextBox2, Me.TextBox1})
        Me.pnlFaltas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlFaltas.Name = "pnlFaltas"
        Me.pnlFaltas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9999032020568848R), Telerik.Reporting.Drawing.Unit.Cm(1.0001994371414185R))
        '
        'TextBox_FaltasHdr
        '
        Me.TextBox_FaltasHdr.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox_FaltasHdr.Name = "TextBox_FaltasHdr"
        Me.TextBox_FaltasHdr.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9999032020568848R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox_FaltasHdr.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox_FaltasHdr.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox_FaltasHdr.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox_FaltasHdr.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox_FaltasHdr.Style.Color = System.Drawing.Color.White
        Me.TextBox_FaltasHdr.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox_FaltasHdr.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox_FaltasHdr.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox_FaltasHdr.Value = "Faltas"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.4999032020568848R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.50019943714141846R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "FI"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "FJ"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058060R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.10583335161209106R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = False
        Me.groupHeaderSection.Style.Visible = False
        '
        'GroupFooterSection2
        '
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtLblSinteses, Me.pnlS_1P, Me.pnlS_2P, Me.pnlS_3P})
        Me.GroupFooterSection2.KeepTogether = True
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupFooterSection2.Style.BackgroundColor = System.Drawing.Color.White
        Me.GroupFooterSection2.Style.Visible = True
        '
        'txtLblSinteses
        '
        Me.txtLblSinteses.CanGrow = True
        Me.txtLblSinteses.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtLblSinteses.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtLblSinteses.Name = "txtLblSinteses"
        Me.txtLblSinteses.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtLblSinteses.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtLblSinteses.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtLblSinteses.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtLblSinteses.Style.Color = System.Drawing.Color.Navy
        Me.txtLblSinteses.Style.Font.Bold = True
        Me.txtLblSinteses.Style.Font.Italic = True
        Me.txtLblSinteses.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtLblSinteses.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLblSinteses.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLblSinteses.Style.Visible = True
        Me.txtLblSinteses.TextWrap = True
        Me.txtLblSinteses.Value = "SINTESES"
        '
        'pnlS_1P
        '
        Me.pnlS_1P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlS_1P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtS_1P, Me.htmlSintese1P})
        Me.pnlS_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pnlS_1P.Name = "pnlS_1P"
        Me.pnlS_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtS_1P
        '
        Me.txtS_1P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtS_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtS_1P.Name = "txtS_1P"
        Me.txtS_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtS_1P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtS_1P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtS_1P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtS_1P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_1P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_1P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_1P.Style.Color = System.Drawing.Color.Black
        Me.txtS_1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtS_1P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtS_1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtS_1P.Value = ""
        '
        'htmlSintese1P
        '
        Me.htmlSintese1P.CanGrow = True
        Me.htmlSintese1P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.htmlSintese1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.htmlSintese1P.Name = "htmlSintese1P"
        Me.htmlSintese1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.htmlSintese1P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.htmlSintese1P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.htmlSintese1P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.htmlSintese1P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese1P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.htmlSintese1P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese1P.Style.Color = System.Drawing.Color.Black
        Me.htmlSintese1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.htmlSintese1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlSintese1P.Value = "= Fields.Sintese1P"
        '
        'pnlS_2P
        '
        Me.pnlS_2P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlS_2P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtS_2P, Me.htmlSintese2P})
        Me.pnlS_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0499999523162842R))
        Me.pnlS_2P.Name = "pnlS_2P"
        Me.pnlS_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtS_2P
        '
        Me.txtS_2P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtS_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtS_2P.Name = "txtS_2P"
        Me.txtS_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtS_2P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtS_2P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtS_2P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtS_2P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_2P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_2P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_2P.Style.Color = System.Drawing.Color.Black
        Me.txtS_2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtS_2P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtS_2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtS_2P.Value = ""
        '
        'htmlSintese2P
        '
        Me.htmlSintese2P.CanGrow = True
        Me.htmlSintese2P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.htmlSintese2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.htmlSintese2P.Name = "htmlSintese2P"
        Me.htmlSintese2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.htmlSintese2P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.htmlSintese2P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.htmlSintese2P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.htmlSintese2P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese2P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.htmlSintese2P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese2P.Style.Color = System.Drawing.Color.Black
        Me.htmlSintese2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.htmlSintese2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlSintese2P.Value = "= Fields.Sintese2P"
        '
        'pnlS_3P
        '
        Me.pnlS_3P.Docking = Telerik.Reporting.DockingStyle.Top
        Me.pnlS_3P.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtS_3P, Me.htmlSintese3P})
        Me.pnlS_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579R))
        Me.pnlS_3P.Name = "pnlS_3P"
        Me.pnlS_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        '
        'txtS_3P
        '
        Me.txtS_3P.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtS_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtS_3P.Name = "txtS_3P"
        Me.txtS_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.txtS_3P.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.txtS_3P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtS_3P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtS_3P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_3P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_3P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtS_3P.Style.Color = System.Drawing.Color.Black
        Me.txtS_3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtS_3P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtS_3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtS_3P.Value = ""
        '
        'htmlSintese3P
        '
        Me.htmlSintese3P.CanGrow = True
        Me.htmlSintese3P.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.htmlSintese3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.htmlSintese3P.Name = "htmlSintese3P"
        Me.htmlSintese3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R))
        Me.htmlSintese3P.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.htmlSintese3P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.htmlSintese3P.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.htmlSintese3P.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese3P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.htmlSintese3P.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.htmlSintese3P.Style.Color = System.Drawing.Color.Black
        Me.htmlSintese3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.htmlSintese3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlSintese3P.Value = "= Fields.Sintese3P"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.69980102777481079R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3})
        Me.GroupHeaderSection2.KeepTogether = True
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtVal_3P, Me.txtVal_2P, Me.txtVal_1P, Me.txtValI, Me.txtValJ, Me.txtDiscNome})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999801635742188R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'txtVal_3P
        '
        Me.txtVal_3P.CanGrow = False
        Me.txtVal_3P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtVal_3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.499801635742188R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtVal_3P.Name = "txtVal_3P"
        Me.txtVal_3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVal_3P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtVal_3P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtVal_3P.Style.Color = System.Drawing.Color.Black
        Me.txtVal_3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtVal_3P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVal_3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVal_3P.Value = "= Fields.Nota3P"
        '
        'txtVal_2P
        '
        Me.txtVal_2P.CanGrow = False
        Me.txtVal_2P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtVal_2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtVal_2P.Name = "txtVal_2P"
        Me.txtVal_2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999002218246460R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVal_2P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtVal_2P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtVal_2P.Style.Color = System.Drawing.Color.Black
        Me.txtVal_2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtVal_2P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVal_2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVal_2P.Value = "= Fields.Nota2P"
        '
        'txtVal_1P
        '
        Me.txtVal_1P.CanGrow = False
        Me.txtVal_1P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtVal_1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.49990177154541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtVal_1P.Name = "txtVal_1P"
        Me.txtVal_1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtVal_1P.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtVal_1P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtVal_1P.Style.Color = System.Drawing.Color.Black
        Me.txtVal_1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtVal_1P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtVal_1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtVal_1P.Value = "= Fields.Nota1P"
        '
        'txtValI
        '
        Me.txtValI.CanGrow = False
        Me.txtValI.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtValI.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.999702453613281R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtValI.Name = "txtValI"
        Me.txtValI.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5002000331878662R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtValI.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtValI.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtValI.Style.Color = System.Drawing.Color.Black
        Me.txtValI.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtValI.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtValI.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValI.Value = "= Fields.FaltasI"
        '
        'txtValJ
        '
        Me.txtValJ.CanGrow = False
        Me.txtValJ.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtValJ.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.499798774719238R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtValJ.Name = "txtValJ"
        Me.txtValJ.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999028444290161R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtValJ.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtValJ.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtValJ.Style.Color = System.Drawing.Color.Black
        Me.txtValJ.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtValJ.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtValJ.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtValJ.Value = "= Fields.FaltasJ"
        '
        'txtDiscNome
        '
        Me.txtDiscNome.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtDiscNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDiscNome.Name = "txtDiscNome"
        Me.txtDiscNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.499798774719238R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDiscNome.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtDiscNome.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDiscNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtDiscNome.Style.Color = System.Drawing.Color.White
        Me.txtDiscNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtDiscNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDiscNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiscNome.Value = "= Fields.Disciplina"
        '
        'GroupHeaderSection6
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.White
        FormattingRule1.Style.Visible = False
        Me.GroupHeaderSection6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.GroupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.57999998331069946R)
        Me.GroupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDominio, Me.txtClassDominio})
        Me.GroupHeaderSection6.Name = "GroupHeaderSection6"
        Me.GroupHeaderSection6.Style.BackgroundColor = System.Drawing.Color.White
        '
        'txtDominio
        '
        Me.txtDominio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.079999998211860657R))
        Me.txtDominio.Name = "txtDominio"
        Me.txtDominio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.49990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDominio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDominio.Style.Color = System.Drawing.Color.Navy
        Me.txtDominio.Style.Font.Bold = True
        Me.txtDominio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtDominio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtDominio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDominio.Value = "= Fields.Dominio"
        '
        'txtClassDominio
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.ClassDominio", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule2.Style.Visible = False
        Me.txtClassDominio.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.txtClassDominio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.500102996826172R), Telerik.Reporting.Drawing.Unit.Cm(0.079999998211860657R))
        Me.txtClassDominio.Name = "txtClassDominio"
        Me.txtClassDominio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.4698967933654785R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClassDominio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtClassDominio.Style.Color = System.Drawing.Color.Black
        Me.txtClassDominio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtClassDominio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClassDominio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassDominio.Value = "= Fields.ClassDominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.6000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.7000000476837158R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13199999928474426R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5680000782012939R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.13199999928474426R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6999998092651367R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigoPostal, Me.txtLocalidade, Me.txtMorada, Me.txtEncEducacao, Me.TextBox27})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(4.0999999046325684R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoPostal.Value = ""
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidade.Value = ""
        '
        'txtMorada
        '
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(3.2999999523162842R))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMorada.Value = ""
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEncEducacao.Value = ""
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Exmo(s) Senhor(es)"
        '
        'detail
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.Parametro", Telerik.Reporting.FilterOperator.Equal, ""))
        FormattingRule3.Style.Visible = False
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Classificacao1P", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Classificacao2P", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Classificacao3P", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule4.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3, formattingRule4})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8199995160102844R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlParametro})
        Me.detail.Name = "detail"
        Me.detail.Style.BackgroundColor = System.Drawing.Color.White
        '
        'pnlParametro
        '
        Me.pnlParametro.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtClassificacao3P, Me.txtClassificacao2P, Me.txtClassificacao1P, Me.txtParametro})
        Me.pnlParametro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.25999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.029999999329447746R))
        Me.pnlParametro.Name = "pnlParametro"
        Me.pnlParametro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.739999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.pnlParametro.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlParametro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.7999999523162842R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.Shape3, Me.TextBox66, Me.TextBox164, Me.Panel_DT_Footer, Me.Panel_EE_Footer})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5149999856948853R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14R), Telerik.Reporting.Drawing.Unit.Cm(0.62400001287460327R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.CanShrink = True
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.9799995422363281R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(1.8999999761581421R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) _
                    Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.2699999809265137R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit.Cm(0.22800000011920929R))
        Me.Shape3.Stretch = True
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox66
        '
        Me.TextBox66.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.TextBox164.Format = "{0:G}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(2.2999999523162842R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'Panel_DT_Footer
        '
        Me.Panel_DT_Footer.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        FormattingRule5.Style.Visible = False
        Me.Panel_DT_Footer.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.Panel_DT_Footer.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDtSig, Me.txtDtData})
        Me.Panel_DT_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit.Cm(0.13699999451637268R))
        Me.Panel_DT_Footer.Name = "Panel_DT_Footer"
        Me.Panel_DT_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.Panel_DT_Footer.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel_DT_Footer.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'txtDtSig
        '
        Me.txtDtSig.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDtSig.Name = "txtDtSig"
        Me.txtDtSig.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDtSig.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtDtSig.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDtSig.Value = "O(A) Diretor(a) de Turma: _______________________"
        '
        'txtDtData
        '
        Me.txtDtData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDtData.Name = "txtDtData"
        Me.txtDtData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9499998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDtData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtDtData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDtData.Value = "Data: _____/_____/_____"
        '
        'Panel_EE_Footer
        '
        Me.Panel_EE_Footer.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule6.Style.Visible = False
        Me.Panel_EE_Footer.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.Panel_EE_Footer.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEeSig, Me.txtEeData})
        Me.Panel_EE_Footer.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.13699999451637268R))
        Me.Panel_EE_Footer.Name = "Panel_EE_Footer"
        Me.Panel_EE_Footer.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.1000003814697266R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.Panel_EE_Footer.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel_EE_Footer.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'txtEeSig
        '
        Me.txtEeSig.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtEeSig.Name = "txtEeSig"
        Me.txtEeSig.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEeSig.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtEeSig.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEeSig.Value = "O(A) Enc. de Educacao: __________________________"
        '
        'txtEeData
        '
        Me.txtEeData.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEeData.Name = "txtEeData"
        Me.txtEeData.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.25R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEeData.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtEeData.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEeData.Value = "Data: _____/_____/_____"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13199999928474426R)
        Me.ReportFooterSection1.KeepTogether = False
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.Visible = False
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'txtClassificacao3P
        '
        Me.txtClassificacao3P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtClassificacao3P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.239904403686523R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtClassificacao3P.Name = "txtClassificacao3P"
        Me.txtClassificacao3P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClassificacao3P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtClassificacao3P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtClassificacao3P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtClassificacao3P.Style.Color = System.Drawing.Color.Navy
        Me.txtClassificacao3P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtClassificacao3P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClassificacao3P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacao3P.TextWrap = False
        Me.txtClassificacao3P.Value = "= Fields.Classificacao3P"
        '
        'txtClassificacao2P
        '
        Me.txtClassificacao2P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtClassificacao2P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.739903450012207R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtClassificacao2P.Name = "txtClassificacao2P"
        Me.txtClassificacao2P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClassificacao2P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtClassificacao2P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtClassificacao2P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtClassificacao2P.Style.Color = System.Drawing.Color.Navy
        Me.txtClassificacao2P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtClassificacao2P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClassificacao2P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacao2P.TextWrap = False
        Me.txtClassificacao2P.Value = "= Fields.Classificacao2P"
        '
        'txtClassificacao1P
        '
        Me.txtClassificacao1P.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtClassificacao1P.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.239904403686523R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtClassificacao1P.Name = "txtClassificacao1P"
        Me.txtClassificacao1P.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtClassificacao1P.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.txtClassificacao1P.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtClassificacao1P.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtClassificacao1P.Style.Color = System.Drawing.Color.Navy
        Me.txtClassificacao1P.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtClassificacao1P.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtClassificacao1P.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtClassificacao1P.TextWrap = False
        Me.txtClassificacao1P.Value = "= Fields.Classificacao1P"
        '
        'txtParametro
        '
        Me.txtParametro.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.txtParametro.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtParametro.Name = "txtParametro"
        Me.txtParametro.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.239904403686523R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtParametro.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtParametro.Style.Color = System.Drawing.Color.Black
        Me.txtParametro.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtParametro.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtParametro.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtParametro.Value = "= Fields.Parametro"
        '
        'EB232
        '
        Me.DataSource = Me.ObjectDataSource1
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Group2.GroupFooter = Me.GroupFooterSection5
        Group2.GroupHeader = Me.GroupHeaderSection5
        Group2.Name = "Group2"
        Group3.GroupFooter = Me.groupFooterSection
        Group3.GroupHeader = Me.groupHeaderSection
        Group3.Name = "Group3"
        Group4.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Disciplina"))
        Group4.GroupFooter = Me.GroupFooterSection2
        Group4.GroupHeader = Me.GroupHeaderSection2
        Group4.Name = "Group4"
        Group5.GroupHeader = Me.GroupHeaderSection6
        Group5.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Disciplina + '||' + Fields.Dominio"))
        Group5.Name = "Group5"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3, Group4, Group5})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.groupHeaderSection, Me.groupFooterSection, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection6, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB232"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
