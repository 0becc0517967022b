Namespace Relatorios.Alunos
Partial Class EB061_EX
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule13 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule7 = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group5 As Telerik.Reporting.Group
        Dim Group4 As Telerik.Reporting.Group
        Dim Group1 As Telerik.Reporting.Group
        Dim Group2 As Telerik.Reporting.Group
        Dim Group3 As Telerik.Reporting.Group
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Group5 = New Telerik.Reporting.Group()
        Group4 = New Telerik.Reporting.Group()
        Group1 = New Telerik.Reporting.Group()
        Group2 = New Telerik.Reporting.Group()
        Group3 = New Telerik.Reporting.Group()
        Dim panel2 As Telerik.Reporting.Panel
        Dim panel3 As Telerik.Reporting.Panel
        Dim panel4 As Telerik.Reporting.Panel
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.txtAulasOuDias = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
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
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.txtAnoTurma = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtNotaExame = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtAvaliacaoQualitativa = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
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
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.ObjectDataSource2 = New Telerik.Reporting.ObjectDataSource()
        panel2 = New Telerik.Reporting.Panel()
        panel3 = New Telerik.Reporting.Panel()
        panel4 = New Telerik.Reporting.Panel()
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'panel2
        '
        panel2.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule1.Style.Visible = False
        panel2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule1})
        panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.txtTituloDocente,
            Me.TextBox58})
        panel2.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144R), Telerik.Reporting.Drawing.Unit))
        panel2.Name = "Panel2"
        panel2.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.0000009536743164R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0002017021179199R), Telerik.Reporting.Drawing.Unit))
        panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtTituloDocente
        '
        Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5264583230018616R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit))
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.9499311447143555R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
        Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloDocente.Value = ""
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5264583230018616R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5002009272575378R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.949930667877197R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "Data: _____/_____/_____"
        '
        'panel3
        '
        panel3.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule2.Style.Visible = False
        panel3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule2})
        panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox60,
            Me.TextBox59})
        panel3.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.710000991821289R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144R), Telerik.Reporting.Drawing.Unit))
        panel3.Name = "Panel3"
        panel3.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.1974163055419922R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0002017021179199R), Telerik.Reporting.Drawing.Unit))
        panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5262587666511536R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "O(A) Encarregado(a) de Educação: _________________________"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.5262587666511536R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5002009272575378R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.2706260681152344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox59.Style.Color = System.Drawing.Color.Black
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Data: _____/_____/_____"
        '
        'panel4
        '
        panel4.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.LessThan, "= PageCount"))
        formattingRule3.Style.Visible = False
        panel4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule3})
        panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.HtmlTextBox2})
        panel4.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.10583332926034927R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.09638512134552002R), Telerik.Reporting.Drawing.Unit))
        panel4.Name = "Panel4"
        panel4.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.798545837402344R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0000014305114746R), Telerik.Reporting.Drawing.Unit))
        panel4.Style.BorderColor.Default = System.Drawing.Color.Silver
        panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1027193319866911E-09R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.798446655273438R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59999781847000122R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.HtmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox2.Value = "<b>Legenda:</b> <b>N</b>-Nota; <b>PF</b>-Prova final; <b>CF</b>-Classificação final;" &
    ""
        '
        'ParametroAvaliacao1
        '
        Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
        '
        'GroupFooterSection5
        '
        Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.899999737739563R)
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.txtAlineas})
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        '
        'txtAlineas
        '
        Me.txtAlineas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit))
        Me.txtAlineas.Name = "txtAlineas"
        Me.txtAlineas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19.003131866455078R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.70042884349823R), Telerik.Reporting.Drawing.Unit))
        Me.txtAlineas.Style.Color = System.Drawing.Color.Black
        Me.txtAlineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtAlineas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAlineas.Value = ""
        '
        'GroupHeaderSection5
        '
        Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.30000030994415283R)
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupHeaderSection5.Style.Visible = False
        '
        'GroupFooterSection4
        '
        Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(3.399895429611206R)
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox52,
            Me.TextBox62,
            Me.txtMedidasApoio,
            Me.txtApreciacaoGlobal})
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(9.9046490504406393E-05R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Navy
        Me.TextBox52.Style.Font.Italic = True
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "MEDIDAS DE APOIO"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.6820764541625977R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Navy
        Me.TextBox62.Style.Font.Italic = True
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "APRECIAÇÃO GLOBAL"
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50029891729354858R), Telerik.Reporting.Drawing.Unit))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.989583969116211R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.000001072883606R), Telerik.Reporting.Drawing.Unit))
        Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMedidasApoio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtMedidasApoio.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMedidasApoio.Value = ""
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.1822762489318848R), Telerik.Reporting.Drawing.Unit))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.963125228881836R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit))
        Me.txtApreciacaoGlobal.Value = ""
        '
        'GroupHeaderSection4
        '
        Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupHeaderSection4.Style.Visible = False
        '
        'GroupFooterSection1
        '
        Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.050000000745058060R)
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        '
        'GroupHeaderSection1
        '
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.400001049041748R)
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox7,
            Me.TextBox10,
            Me.txtNomeAluno,
            Me.TextBox8,
            Me.txtAulasOuDias,
            Me.TextBox13,
            Me.txtAulasOuDiasPrevistas,
            Me.txtAulasOuDiasDadas,
            Me.txtAulasOuDiasAssistidas,
            Me.TextBox17,
            Me.TextBox18,
            Me.TextBox19,
            Me.txtAPrevistas,
            Me.txtADadas,
            Me.txtAAssistidas,
            Me.txtFTotal,
            Me.txtFInjustificadas,
            Me.txtFJustificadas,
            Me.txtCicloEnsino,
            Me.txtAnoLetivoPeriodo,
            Me.txtAnoTurma})
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.GroupHeaderSection1.PrintOnEveryPage = False
        '
        'TextBox7
        '
        Me.TextBox7.Anchoring = Telerik.Reporting.AnchoringStyles.Right
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.523960113525391R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.021699795499444008R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.4789710044860840R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.57830011844635010R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "SÍNTESE DESCRITIVA"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.9951069355010986R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.6793746948242188R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Aluno"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.CanGrow = False
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.0953068733215332R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.6793746948242188R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.8748140335083R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.7170836925506592R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.6081254482269287R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.5004017353057861R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "ASSIDUIDADE"
        '
        'txtAulasOuDias
        '
        Me.txtAulasOuDias.CanGrow = False
        Me.txtAulasOuDias.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.783541679382324R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.7170836925506592R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDias.Name = "txtAulasOuDias"
        Me.txtAulasOuDias.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.4875068664550781R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDias.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAulasOuDias.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAulasOuDias.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAulasOuDias.Style.Color = System.Drawing.Color.Navy
        Me.txtAulasOuDias.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAulasOuDias.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAulasOuDias.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAulasOuDias.Value = "AULAS"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.45645809173584R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.7170836925506592R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(7.5466742515563965R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "FALTAS"
        '
        'txtAulasOuDiasPrevistas
        '
        Me.txtAulasOuDiasPrevistas.CanGrow = False
        Me.txtAulasOuDiasPrevistas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.783541679382324R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasPrevistas.Name = "txtAulasOuDiasPrevistas"
        Me.txtAulasOuDiasPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasPrevistas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAulasOuDiasPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAulasOuDiasPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAulasOuDiasPrevistas.Style.Color = System.Drawing.Color.Navy
        Me.txtAulasOuDiasPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAulasOuDiasPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAulasOuDiasPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAulasOuDiasPrevistas.Value = "Previstas"
        '
        'txtAulasOuDiasDadas
        '
        Me.txtAulasOuDiasDadas.CanGrow = False
        Me.txtAulasOuDiasDadas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(6.2970833778381348R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasDadas.Name = "txtAulasOuDiasDadas"
        Me.txtAulasOuDiasDadas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997999668121338R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasDadas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAulasOuDiasDadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAulasOuDiasDadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAulasOuDiasDadas.Style.Color = System.Drawing.Color.Navy
        Me.txtAulasOuDiasDadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAulasOuDiasDadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAulasOuDiasDadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAulasOuDiasDadas.Value = "Dadas"
        '
        'txtAulasOuDiasAssistidas
        '
        Me.txtAulasOuDiasAssistidas.CanGrow = False
        Me.txtAulasOuDiasAssistidas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.7970829010009766R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasAssistidas.Name = "txtAulasOuDiasAssistidas"
        Me.txtAulasOuDiasAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4741659164428711R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAulasOuDiasAssistidas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAulasOuDiasAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAulasOuDiasAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAulasOuDiasAssistidas.Style.Color = System.Drawing.Color.Navy
        Me.txtAulasOuDiasAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAulasOuDiasAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAulasOuDiasAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAulasOuDiasAssistidas.Value = "Assistidas"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.496458053588867R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5006227493286133R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "Total"
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.956457138061523R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5398006439208984R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Injustificadas"
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.45645809173584R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.2197921276092529R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "Justificadas"
        '
        'txtAPrevistas
        '
        Me.txtAPrevistas.CanGrow = False
        Me.txtAPrevistas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.783541679382324R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtAPrevistas.Name = "txtAPrevistas"
        Me.txtAPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAPrevistas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAPrevistas.Style.Color = System.Drawing.Color.Black
        Me.txtAPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAPrevistas.Value = ""
        '
        'txtADadas
        '
        Me.txtADadas.CanGrow = False
        Me.txtADadas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(6.2970833778381348R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtADadas.Name = "txtADadas"
        Me.txtADadas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtADadas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtADadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtADadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtADadas.Style.Color = System.Drawing.Color.Black
        Me.txtADadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtADadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtADadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtADadas.Value = ""
        '
        'txtAAssistidas
        '
        Me.txtAAssistidas.CanGrow = False
        Me.txtAAssistidas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.7970819473266602R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtAAssistidas.Name = "txtAAssistidas"
        Me.txtAAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.473966598510742R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtAAssistidas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAAssistidas.Style.Color = System.Drawing.Color.Black
        Me.txtAAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAAssistidas.Value = ""
        '
        'txtFTotal
        '
        Me.txtFTotal.CanGrow = False
        Me.txtFTotal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.496456146240234R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtFTotal.Name = "txtFTotal"
        Me.txtFTotal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5004239082336426R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtFTotal.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtFTotal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFTotal.Style.Color = System.Drawing.Color.Black
        Me.txtFTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFTotal.Value = ""
        '
        'txtFInjustificadas
        '
        Me.txtFInjustificadas.CanGrow = False
        Me.txtFInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.956457138061523R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtFInjustificadas.Name = "txtFInjustificadas"
        Me.txtFInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.5398015975952148R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtFInjustificadas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtFInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFInjustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtFInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFInjustificadas.Value = ""
        '
        'txtFJustificadas
        '
        Me.txtFJustificadas.CanGrow = False
        Me.txtFJustificadas.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(11.45645809173584R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7225003242492676R), Telerik.Reporting.Drawing.Unit))
        Me.txtFJustificadas.Name = "txtFJustificadas"
        Me.txtFJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4997990131378174R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.50000095367431641R), Telerik.Reporting.Drawing.Unit))
        Me.txtFJustificadas.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtFJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtFJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFJustificadas.Style.Color = System.Drawing.Color.Black
        Me.txtFJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtFJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFJustificadas.Value = ""
        '
        'txtCicloEnsino
        '
        Me.txtCicloEnsino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtCicloEnsino.CanShrink = False
        Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.021700063720345497R), Telerik.Reporting.Drawing.Unit))
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.523759841918945R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.57829964160919189R), Telerik.Reporting.Drawing.Unit))
        Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
        Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtCicloEnsino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCicloEnsino.Value = ""
        '
        'txtAnoLetivoPeriodo
        '
        Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.89145922660827637R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.60583347082138062R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodo.Style.Font.Bold = False
        Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodo.Value = ""
        '
        'txtAnoTurma
        '
        Me.txtAnoTurma.CanGrow = False
        Me.txtAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4974929094314575R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoTurma.Multiline = False
        Me.txtAnoTurma.Name = "txtAnoTurma"
        Me.txtAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.5998997688293457R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.68188261985778809R), Telerik.Reporting.Drawing.Unit))
        Me.txtAnoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoTurma.Style.Font.Bold = True
        Me.txtAnoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.txtAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoTurma.Value = ""
        '
        'GroupFooterSection2
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.SD1", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule4.Style.Visible = False
        Me.GroupFooterSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule4})
        Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R)
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.HtmlTextBox1})
        Me.GroupFooterSection2.KeepTogether = False
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.KeepTogether = False
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.026458332315087318R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.956041336059570R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""color: #000080; text-align: justify"">Síntese Descritiva:</span> {Fie" &
    "lds.Data.SD1}"
        '
        'GroupHeaderSection2
        '
        Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60010010004043579R)
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox69,
            Me.TextBox28,
            Me.TextBox29,
            Me.txtNotaExame,
            Me.TextBox31,
            Me.TextBox32,
            Me.txtAvaliacaoQualitativa})
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.GroupHeaderSection2.PrintOnEveryPage = True
        '
        'TextBox69
        '
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.300000190734863R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Bold = False
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "= Fields.Data.Disc1"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.479392051696777R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.79999977350234985R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "N"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.279591560363770R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.99980026483535767R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.Data.Classif_Disc"
        '
        'txtNotaExame
        '
        Me.txtNotaExame.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16.079792022705078R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.txtNotaExame.Name = "txtNotaExame"
        Me.txtNotaExame.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.99980026483535767R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.txtNotaExame.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtNotaExame.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNotaExame.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNotaExame.Style.Color = System.Drawing.Color.Navy
        Me.txtNotaExame.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtNotaExame.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNotaExame.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNotaExame.Value = "= Fields.Data.NotaExame"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(15.279591560363770R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.79999977350234985R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "PF"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(17.079792022705078R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.79999977350234985R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "CF"
        '
        'txtAvaliacaoQualitativa
        '
        Me.txtAvaliacaoQualitativa.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(17.879991531372070R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit))
        Me.txtAvaliacaoQualitativa.Name = "txtAvaliacaoQualitativa"
        Me.txtAvaliacaoQualitativa.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.0902308225631714R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59689104557037354R), Telerik.Reporting.Drawing.Unit))
        Me.txtAvaliacaoQualitativa.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtAvaliacaoQualitativa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAvaliacaoQualitativa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAvaliacaoQualitativa.Style.Color = System.Drawing.Color.Navy
        Me.txtAvaliacaoQualitativa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtAvaliacaoQualitativa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAvaliacaoQualitativa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAvaliacaoQualitativa.Value = "= Fields.Data.Classif_Final"
        '
        'GroupFooterSection3
        '
        Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        '
        'GroupHeaderSection3
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.Dominio", Telerik.Reporting.FilterOperator.Equal, ""))
        formattingRule5.Style.Visible = False
        Me.GroupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule5})
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R)
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox49})
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.00010002185445046052R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.996780395507812R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox49.Style.Color = System.Drawing.Color.Navy
        Me.TextBox49.Style.Font.Bold = False
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.Data.Dominio"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.7999997138977051R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.txtNomeEscola,
            Me.pbLogoCentral,
            Me.Shape1,
            Me.Shape2,
            Me.pbLogoEsquerda,
            Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R), Telerik.Reporting.Drawing.Unit))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(8.5999994277954102R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.6322915554046631R), Telerik.Reporting.Drawing.Unit))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R), Telerik.Reporting.Drawing.Unit))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000006556510925R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R), Telerik.Reporting.Drawing.Unit))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'detail
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = '' And Fields.Data.Cla" &
    "ssificacao = '-', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule9.Style.Visible = False
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule10.Style.Visible = False
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = '-', True, " &
    "False)", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule11.Style.Visible = False
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= Fields.Data.Classificacao", Telerik.Reporting.FilterOperator.Equal, "-"))
        formattingRule12.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule9,
            formattingRule10,
            formattingRule11,
            formattingRule12})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907105R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.Panel1})
        Me.detail.Name = "detail"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox48,
            Me.TextBox47})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.26458331942558289R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.079374998807907105R), Telerik.Reporting.Drawing.Unit))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.705638885498047R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.51876676082611084R), Telerik.Reporting.Drawing.Unit))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0.039865337312221527R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.775473594665527R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.Data.Parametro"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(13.815538406372070R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.018766619265079498R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.8899998664855957R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.TextWrap = False
        Me.TextBox47.Value = "= Fields.Data.Classificacao"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8999989032745361R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            panel2,
            panel3,
            Me.txtMoradaEscola,
            Me.txtIDRelatorio,
            Me.txtEmailEscola,
            Me.txtFaxEscola,
            Me.txtTelfEscola,
            Me.Shape3,
            Me.TextBox66,
            Me.TextBox164,
            panel4})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5599977970123291R), Telerik.Reporting.Drawing.Unit))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(12.996665000915527R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.80019754171371460R), Telerik.Reporting.Drawing.Unit))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.txtIDRelatorio.CanShrink = True
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5599977970123291R), Telerik.Reporting.Drawing.Unit))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Bold = False
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmailEscola.CanShrink = True
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.9989509582519531R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.3603932857513428R), Telerik.Reporting.Drawing.Unit))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.0010490417480469R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtFaxEscola.CanShrink = False
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.9601960182189941R), Telerik.Reporting.Drawing.Unit))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.9999997615814209R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(16R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5599977970123291R), Telerik.Reporting.Drawing.Unit))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.2599976062774658R), Telerik.Reporting.Drawing.Unit))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.911863327026367R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.22750979661941528R), Telerik.Reporting.Drawing.Unit))
        Me.Shape3.Stretch = True
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        Me.Shape3.Style.LineColor = System.Drawing.Color.Silver
        '
        'TextBox66
        '
        Me.TextBox66.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.3603932857513428R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em:"
        '
        'TextBox164
        '
        Me.TextBox164.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox164.Format = "{0:d}"
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.3603932857513428R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox164.Style.Color = System.Drawing.Color.Gray
        Me.TextBox164.Style.Font.Bold = False
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "= Now()"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.6999998092651367R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.TextBox27,
            Me.txtEncEducacao,
            Me.txtMorada,
            Me.txtLocalidade,
            Me.txtCodigoPostal})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5031337738037109R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.5000004768371582R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "Exmo(s) Senhor(es)"
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5031337738037109R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(2.9000005722045898R), Telerik.Reporting.Drawing.Unit))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtEncEducacao.Style.Color = System.Drawing.Color.Black
        Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEncEducacao.Value = ""
        '
        'txtMorada
        '
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5031337738037109R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.3000009059906006R), Telerik.Reporting.Drawing.Unit))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtMorada.Style.Color = System.Drawing.Color.Black
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMorada.Value = ""
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5031337738037109R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(3.7000007629394531R), Telerik.Reporting.Drawing.Unit))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtLocalidade.Style.Color = System.Drawing.Color.Black
        Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtLocalidade.Value = ""
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5031337738037109R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(4.1000003814697266R), Telerik.Reporting.Drawing.Unit))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit))
        Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCodigoPostal.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5000009536743164R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.txtTransita,
            Me.SubReportAvaliacaoGlobal})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtTransita
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAverbamento", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule13.Style.Visible = False
        Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule13})
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.80000072717666626R), Telerik.Reporting.Drawing.Unit))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(19R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.49989920854568481R), Telerik.Reporting.Drawing.Unit))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'SubReportAvaliacaoGlobal
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule7.Style.Visible = False
        Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {
            formattingRule7})
        Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(CType(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(7.3174635417672104E-07R), Telerik.Reporting.Drawing.Unit))
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        instanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
        Me.SubReportAvaliacaoGlobal.ReportSource = instanceReportSource1
        Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(CType(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit), CType(Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R), Telerik.Reporting.Drawing.Unit))
        '
        'ObjectDataSource2
        '
        Me.ObjectDataSource2.DataSource = GetType(Relatorios.Alunos.EB061_EX.Source)
        Me.ObjectDataSource2.Name = "ObjectDataSource2"
        '
        'EB061_EX
        '
        Me.DataSource = Me.ObjectDataSource2
        Group5.GroupFooter = Me.GroupFooterSection5
        Group5.GroupHeader = Me.GroupHeaderSection5
        Group5.Name = "Group5"
        Group4.GroupFooter = Me.GroupFooterSection4
        Group4.GroupHeader = Me.GroupHeaderSection4
        Group4.Name = "Group4"
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Name = "Group1"
        Group2.GroupFooter = Me.GroupFooterSection2
        Group2.GroupHeader = Me.GroupHeaderSection2
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disc1"))
        Group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group2.Name = "Group2"
        Group3.GroupFooter = Me.GroupFooterSection3
        Group3.GroupHeader = Me.GroupHeaderSection3
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        Group3.Name = "Group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {
            Group5,
            Group4,
            Group1,
            Group2,
            Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {
            Me.GroupHeaderSection5,
            Me.GroupFooterSection5,
            Me.GroupHeaderSection4,
            Me.GroupFooterSection4,
            Me.GroupHeaderSection1,
            Me.GroupFooterSection1,
            Me.GroupHeaderSection2,
            Me.GroupFooterSection2,
            Me.GroupHeaderSection3,
            Me.GroupFooterSection3,
            Me.pageHeaderSection1,
            Me.detail,
            Me.pageFooterSection1,
            Me.ReportHeaderSection1,
            Me.ReportFooterSection1})
        Me.Name = "RelatorioEB061_EX"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {
            New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)),
            New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {
            styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.003133773803711R)
        CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
