Namespace Relatorios.Alunos
    Partial Public Class EB060_EX
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Required method for telerik Reporting designer support
        ''' - do not modify
        ''' the contents of this method with the code editor.
        ''' </summary>
        Private Sub InitializeComponent()
            Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule10, formattingRule11, formattingRule12, formattingRule13, formattingRule14 As Telerik.Reporting.Drawing.FormattingRule
            Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            formattingRule10 = New Telerik.Reporting.Drawing.FormattingRule()
            formattingRule11 = New Telerik.Reporting.Drawing.FormattingRule()
            formattingRule12 = New Telerik.Reporting.Drawing.FormattingRule()
            formattingRule13 = New Telerik.Reporting.Drawing.FormattingRule()
            formattingRule14 = New Telerik.Reporting.Drawing.FormattingRule()
            Dim group11, group12, group13, group14, group2, group3 As Telerik.Reporting.Group
            Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
            group11 = New Telerik.Reporting.Group()
            group12 = New Telerik.Reporting.Group()
            group13 = New Telerik.Reporting.Group()
            group14 = New Telerik.Reporting.Group()
            group2 = New Telerik.Reporting.Group()
            group3 = New Telerik.Reporting.Group()
            Dim panel2, panel1 As Telerik.Reporting.Panel
            Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.txtTituloDocente = New Telerik.Reporting.TextBox()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
            Me.GroupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
            Me.txtAlineas = New Telerik.Reporting.TextBox()
            Me.GroupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
            Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
            Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
            Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
            Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.txtTransita = New Telerik.Reporting.TextBox()
            Me.txtNivel = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.txtNProcesso = New Telerik.Reporting.TextBox()
            Me.lblNumeroAluno = New Telerik.Reporting.TextBox()
            Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.txtNomeAluno = New Telerik.Reporting.TextBox()
            Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
            Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
            Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
            Me.txtAulasOuDias = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.txtAPrevistas = New Telerik.Reporting.TextBox()
            Me.txtADadas = New Telerik.Reporting.TextBox()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            Me.txtAAssistidas = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.txtFTotal = New Telerik.Reporting.TextBox()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.txtFInjustificadas = New Telerik.Reporting.TextBox()
            Me.txtFJustificadas = New Telerik.Reporting.TextBox()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
            Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
            Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
            Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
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
            Me.Shape3 = New Telerik.Reporting.Shape()
            Me.txtTelfEscola = New Telerik.Reporting.TextBox()
            Me.txtFaxEscola = New Telerik.Reporting.TextBox()
            Me.txtEmailEscola = New Telerik.Reporting.TextBox()
            Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
            Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox164 = New Telerik.Reporting.TextBox()
            Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.txtEncEducacao = New Telerik.Reporting.TextBox()
            Me.txtMorada = New Telerik.Reporting.TextBox()
            Me.txtLocalidade = New Telerik.Reporting.TextBox()
            Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
            Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
            Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            panel1 = New Telerik.Reporting.Panel()
            panel2 = New Telerik.Reporting.Panel()
            CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'panel1
            '
            panel1.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", CType(4, Telerik.Reporting.FilterOperator), "= PageCount"))
            formattingRule1.Style.Visible = False
            panel1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
            panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox59})
            panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.73686408996582R), Telerik.Reporting.Drawing.Unit.Cm(0.029996082186698914R))
            panel1.Name = "Panel3"
            panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.099799156188965R), Telerik.Reporting.Drawing.Unit.Cm(1.00020170211792R))
            panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
            panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            '
            'TextBox60
            '
            Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5262587666511536R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox60.Name = "TextBox60"
            Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.270626068115234R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox60.Style.Color = System.Drawing.Color.Black
            Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox60.Value = "O(A) Encarregado(a) de Educação: _________________________"
            '
            'TextBox59
            '
            Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5262587666511536R), Telerik.Reporting.Drawing.Unit.Cm(0.5002009272575378R))
            Me.TextBox59.Name = "TextBox59"
            Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.270626068115234R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox59.Style.Color = System.Drawing.Color.Black
            Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox59.Value = "Data: _____/_____/_____"
            '
            'panel2
            '
            panel2.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
            formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", CType(4, Telerik.Reporting.FilterOperator), "= PageCount"))
            formattingRule2.Style.Visible = False
            panel2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
            panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloDocente, Me.TextBox58})
            panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R), Telerik.Reporting.Drawing.Unit.Cm(0.029996082186698914R))
            panel2.Name = "Panel2"
            panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.00020170211792R))
            panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
            panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            '
            'txtTituloDocente
            '
            Me.txtTituloDocente.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5264583230018616R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.txtTituloDocente.Name = "txtTituloDocente"
            Me.txtTituloDocente.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.9499311447143555R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtTituloDocente.Style.Color = System.Drawing.Color.Black
            Me.txtTituloDocente.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtTituloDocente.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtTituloDocente.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTituloDocente.Value = ""
            '
            'TextBox58
            '
            Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5264583230018616R), Telerik.Reporting.Drawing.Unit.Cm(0.5002009272575378R))
            Me.TextBox58.Name = "TextBox58"
            Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.949930667877197R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox58.Style.Color = System.Drawing.Color.Black
            Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox58.Value = "Data: _____/_____/_____"
            '
            'ParametroAvaliacao1
            '
            Me.ParametroAvaliacao1.Name = "RelatorioParametroAvaliacao"
            '
            'GroupFooterSection6
            '
            Me.GroupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R)
            Me.GroupFooterSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlineas})
            Me.GroupFooterSection6.Name = "GroupFooterSection6"
            '
            'txtAlineas
            '
            Me.txtAlineas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
            Me.txtAlineas.Name = "txtAlineas"
            Me.txtAlineas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.003131866455078R), Telerik.Reporting.Drawing.Unit.Cm(0.42146170139312744R))
            Me.txtAlineas.Style.Color = System.Drawing.Color.Black
            Me.txtAlineas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtAlineas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAlineas.Value = ""
            '
            'GroupHeaderSection6
            '
            Me.GroupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
            Me.GroupHeaderSection6.Name = "GroupHeaderSection6"
            Me.GroupHeaderSection6.Style.Visible = False
            '
            'GroupFooterSection5
            '
            Me.GroupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(2.967808485031128R)
            Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.TextBox62, Me.txtMedidasApoio, Me.txtApreciacaoGlobal})
            Me.GroupFooterSection5.Name = "GroupFooterSection5"
            '
            'TextBox52
            '
            Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
            Me.TextBox52.Name = "TextBox52"
            Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox52.Style.Color = System.Drawing.Color.Navy
            Me.TextBox52.Style.Font.Italic = True
            Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox52.Value = "MEDIDAS DE APOIO"
            '
            'TextBox62
            '
            Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4000996351242065R))
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox62.Style.Color = System.Drawing.Color.Navy
            Me.TextBox62.Style.Font.Italic = True
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.Value = "APRECIAÇÃO GLOBAL"
            '
            'txtMedidasApoio
            '
            Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5002989172935486R))
            Me.txtMedidasApoio.Name = "txtMedidasApoio"
            Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98958396911621R), Telerik.Reporting.Drawing.Unit.Cm(0.7554245591163635R))
            Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.Silver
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
            Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9002995491027832R))
            Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
            Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98958396911621R), Telerik.Reporting.Drawing.Unit.Cm(0.8710490465164185R))
            Me.txtApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtApreciacaoGlobal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
            Me.txtApreciacaoGlobal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtApreciacaoGlobal.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
            Me.txtApreciacaoGlobal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtApreciacaoGlobal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.txtApreciacaoGlobal.Value = ""
            '
            'GroupHeaderSection5
            '
            Me.GroupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(0.19999994337558746R)
            Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
            Me.GroupHeaderSection5.Style.Visible = False
            '
            'GroupFooterSection1
            '
            Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
            Me.GroupFooterSection1.Name = "GroupFooterSection1"
            '
            'GroupHeaderSection1
            '
            Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R)
            Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtTransita, Me.txtNivel, Me.TextBox15, Me.txtNProcesso, Me.lblNumeroAluno, Me.txtAnoLetivoPeriodo, Me.TextBox10, Me.txtNomeAluno, Me.txtCicloEnsino, Me.htmlTurma})
            Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
            Me.GroupHeaderSection1.PrintOnEveryPage = True
            '
            'TextBox7
            '
            Me.TextBox7.Anchoring = Telerik.Reporting.AnchoringStyles.Right
            Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.000197410583496R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.999598026275635R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999046325684R))
            Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox7.Style.Color = System.Drawing.Color.White
            Me.TextBox7.Style.Font.Bold = True
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
            Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox7.Value = "REGISTO DE AVALIAÇÃO"
            '
            'txtTransita
            '
            formattingRule3.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraTransita", Telerik.Reporting.FilterOperator.Equal, "False"))
            formattingRule3.Style.Visible = False
            formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.Intercalar", Telerik.Reporting.FilterOperator.Equal, "True"))
            formattingRule4.Style.Visible = False
            Me.txtTransita.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3, formattingRule4})
            Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.768342018127441R), Telerik.Reporting.Drawing.Unit.Cm(2.5000007152557373R))
            Me.txtTransita.Name = "txtTransita"
            Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0735421180725098R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtTransita.Style.Color = System.Drawing.Color.Black
            Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTransita.Value = ""
            '
            'txtNivel
            '
            Me.txtNivel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.688949584960938R), Telerik.Reporting.Drawing.Unit.Cm(1.6797924041748047R))
            Me.txtNivel.Name = "txtNivel"
            Me.txtNivel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.298159122467041R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtNivel.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtNivel.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNivel.Style.Color = System.Drawing.Color.Black
            Me.txtNivel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNivel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNivel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNivel.Value = ""
            '
            'TextBox15
            '
            Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.588749885559082R), Telerik.Reporting.Drawing.Unit.Cm(1.6797924041748047R))
            Me.TextBox15.Name = "TextBox15"
            Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox15.Style.Color = System.Drawing.Color.Navy
            Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox15.Value = "Nível/ Ano"
            '
            'txtNProcesso
            '
            Me.txtNProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.6797924041748047R))
            Me.txtNProcesso.Name = "txtNProcesso"
            Me.txtNProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.188549041748047R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtNProcesso.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtNProcesso.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNProcesso.Style.Color = System.Drawing.Color.Black
            Me.txtNProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNProcesso.Value = ""
            '
            'lblNumeroAluno
            '
            Me.lblNumeroAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.768342018127441R), Telerik.Reporting.Drawing.Unit.Cm(1.6797924041748047R))
            Me.lblNumeroAluno.Name = "lblNumeroAluno"
            Me.lblNumeroAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.631458044052124R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.lblNumeroAluno.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.lblNumeroAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.lblNumeroAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.lblNumeroAluno.Style.Color = System.Drawing.Color.Navy
            Me.lblNumeroAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.lblNumeroAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.lblNumeroAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.lblNumeroAluno.Value = "Nº Processo"
            '
            'txtAnoLetivoPeriodo
            '
            Me.txtAnoLetivoPeriodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8331258296966553R))
            Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
            Me.txtAnoLetivoPeriodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.479175090789795R), Telerik.Reporting.Drawing.Unit.Cm(0.6100000143051147R))
            Me.txtAnoLetivoPeriodo.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.txtAnoLetivoPeriodo.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtAnoLetivoPeriodo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtAnoLetivoPeriodo.Style.Color = System.Drawing.Color.Navy
            Me.txtAnoLetivoPeriodo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtAnoLetivoPeriodo.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAnoLetivoPeriodo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAnoLetivoPeriodo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtAnoLetivoPeriodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAnoLetivoPeriodo.Value = ""
            '
            'TextBox10
            '
            Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.768342018127441R), Telerik.Reporting.Drawing.Unit.Cm(0.8860424757003784R))
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.631458044052124R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox10.Style.Color = System.Drawing.Color.White
            Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox10.Value = "Aluno"
            '
            'txtNomeAluno
            '
            Me.txtNomeAluno.CanGrow = False
            Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8860424757003784R))
            Me.txtNomeAluno.Multiline = False
            Me.txtNomeAluno.Name = "txtNomeAluno"
            Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.567292213439941R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
            Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeAluno.Value = ""
            '
            'txtCicloEnsino
            '
            Me.txtCicloEnsino.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtCicloEnsino.CanShrink = False
            Me.txtCicloEnsino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.txtCicloEnsino.Name = "txtCicloEnsino"
            Me.txtCicloEnsino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.99999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.txtCicloEnsino.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.txtCicloEnsino.Style.Color = System.Drawing.Color.White
            Me.txtCicloEnsino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtCicloEnsino.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
            Me.txtCicloEnsino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtCicloEnsino.Value = ""
            '
            'htmlTurma
            '
            Me.htmlTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.4433263540267944R))
            Me.htmlTurma.Name = "htmlTurma"
            Me.htmlTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.479175090789795R), Telerik.Reporting.Drawing.Unit.Cm(0.6877174973487854R))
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
            Me.GroupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
            Me.GroupFooterSection2.Name = "GroupFooterSection2"
            '
            'GroupHeaderSection2
            '
            formattingRule5.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.PreenchePDA", Telerik.Reporting.FilterOperator.Equal, "False"))
            formattingRule5.Style.Visible = False
            Me.GroupHeaderSection2.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
            Me.GroupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R)
            Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAulasOuDias, Me.TextBox23, Me.TextBox30, Me.txtAPrevistas, Me.txtADadas, Me.TextBox33, Me.txtAAssistidas, Me.TextBox29, Me.TextBox34, Me.txtFTotal, Me.TextBox38, Me.txtFInjustificadas, Me.txtFJustificadas, Me.TextBox45})
            Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
            '
            'txtAulasOuDias
            '
            Me.txtAulasOuDias.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.254791259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.txtAulasOuDias.Name = "txtAulasOuDias"
            Me.txtAulasOuDias.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.212721824645996R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.txtAulasOuDias.Style.Color = System.Drawing.Color.Navy
            Me.txtAulasOuDias.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtAulasOuDias.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtAulasOuDias.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAulasOuDias.Value = "Aulas"
            '
            'TextBox23
            '
            Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.531041145324707R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4558265209198R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox23.Style.Color = System.Drawing.Color.Navy
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "Faltas"
            '
            'TextBox30
            '
            Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.254791259765625R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.TextBox30.Name = "TextBox30"
            Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4689588248729706R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox30.Style.Color = System.Drawing.Color.Navy
            Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.Value = "P"
            '
            'txtAPrevistas
            '
            Me.txtAPrevistas.CanGrow = False
            Me.txtAPrevistas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.726457595825195R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.txtAPrevistas.Name = "txtAPrevistas"
            Me.txtAPrevistas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5289656519889832R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.txtAPrevistas.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtAPrevistas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtAPrevistas.Style.Color = System.Drawing.Color.Black
            Me.txtAPrevistas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtAPrevistas.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAPrevistas.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAPrevistas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtAPrevistas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAPrevistas.Value = ""
            '
            'txtADadas
            '
            Me.txtADadas.CanGrow = False
            Me.txtADadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.758333206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.txtADadas.Name = "txtADadas"
            Me.txtADadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5979261994361877R), Telerik.Reporting.Drawing.Unit.Cm(0.5024071335792542R))
            Me.txtADadas.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtADadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtADadas.Style.Color = System.Drawing.Color.Black
            Me.txtADadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtADadas.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtADadas.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtADadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtADadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtADadas.Value = ""
            '
            'TextBox33
            '
            Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.255624771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.TextBox33.Name = "TextBox33"
            Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5025081038475037R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox33.Style.Color = System.Drawing.Color.Navy
            Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox33.Value = "D"
            '
            'txtAAssistidas
            '
            Me.txtAAssistidas.CanGrow = False
            Me.txtAAssistidas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.869585990905762R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.txtAAssistidas.Name = "txtAAssistidas"
            Me.txtAAssistidas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5979261994361877R), Telerik.Reporting.Drawing.Unit.Cm(0.5024071335792542R))
            Me.txtAAssistidas.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtAAssistidas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtAAssistidas.Style.Color = System.Drawing.Color.Black
            Me.txtAAssistidas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtAAssistidas.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAAssistidas.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtAAssistidas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtAAssistidas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtAAssistidas.Value = ""
            '
            'TextBox29
            '
            Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.35645866394043R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.TextBox29.Name = "TextBox29"
            Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.5024071931838989R))
            Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox29.Style.Color = System.Drawing.Color.Navy
            Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox29.Value = " A"
            '
            'TextBox34
            '
            Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.795198440551758R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.TextBox34.Name = "TextBox34"
            Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5818831324577332R), Telerik.Reporting.Drawing.Unit.Cm(0.5024071931838989R))
            Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox34.Style.Color = System.Drawing.Color.Navy
            Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox34.Value = " FT"
            '
            'txtFTotal
            '
            Me.txtFTotal.CanGrow = False
            Me.txtFTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.377283096313477R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.txtFTotal.Name = "txtFTotal"
            Me.txtFTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6100000143051147R), Telerik.Reporting.Drawing.Unit.Cm(0.5024070143699646R))
            Me.txtFTotal.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtFTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtFTotal.Style.Color = System.Drawing.Color.Black
            Me.txtFTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtFTotal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFTotal.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtFTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFTotal.Value = ""
            '
            'TextBox38
            '
            Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.63395118713379R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.TextBox38.Name = "TextBox38"
            Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox38.Style.Color = System.Drawing.Color.Navy
            Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox38.Value = "FI"
            '
            'txtFInjustificadas
            '
            Me.txtFInjustificadas.CanGrow = False
            Me.txtFInjustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.14499855041504R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
            Me.txtFInjustificadas.Name = "txtFInjustificadas"
            Me.txtFInjustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.5024070143699646R))
            Me.txtFInjustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtFInjustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtFInjustificadas.Style.Color = System.Drawing.Color.Black
            Me.txtFInjustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtFInjustificadas.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFInjustificadas.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFInjustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtFInjustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFInjustificadas.Value = ""
            '
            'txtFJustificadas
            '
            Me.txtFJustificadas.CanGrow = False
            Me.txtFJustificadas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.033748626708984R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.txtFJustificadas.Name = "txtFJustificadas"
            Me.txtFJustificadas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.txtFJustificadas.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtFJustificadas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.txtFJustificadas.Style.Color = System.Drawing.Color.Black
            Me.txtFJustificadas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtFJustificadas.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFJustificadas.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
            Me.txtFJustificadas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtFJustificadas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFJustificadas.Value = ""
            '
            'TextBox45
            '
            Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.531041145324707R), Telerik.Reporting.Drawing.Unit.Cm(0.5028084516525269R))
            Me.TextBox45.Name = "TextBox45"
            Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox45.Style.Color = System.Drawing.Color.Navy
            Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox45.Value = "FJ"
            '
            'GroupFooterSection3
            '
            formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= Fields.Data.SinteseDescritiva", Telerik.Reporting.FilterOperator.Equal, ""))
            formattingRule6.Style.Visible = False
            Me.GroupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
            Me.GroupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.567708432674408R)
            Me.GroupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
            Me.GroupFooterSection3.KeepTogether = False
            Me.GroupFooterSection3.Name = "GroupFooterSection3"
            '
            'HtmlTextBox1
            '
            Me.HtmlTextBox1.KeepTogether = False
            Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R))
            Me.HtmlTextBox1.Name = "HtmlTextBox1"
            Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.95604133605957R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
            Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.HtmlTextBox1.Value = "<span style=""color: #000080"">Síntese Descritiva:</span> {Fields.Data.SinteseDescr" &
    "itiva}"
            '
            'GroupHeaderSection3
            '
            Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7500004768371582R)
            Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox64, Me.TextBox50, Me.TextBox65, Me.TextBox66, Me.TextBox68, Me.TextBox67, Me.TextBox69})
            Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
            Me.GroupHeaderSection3.PrintOnEveryPage = True
            '
            'TextBox64
            '
            Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.506675720214844R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox64.Name = "TextBox64"
            Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.460616111755371R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox64.Style.Color = System.Drawing.Color.Navy
            Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox64.Value = "= Fields.Data.Avaliacao_Qualitativa"
            '
            'TextBox50
            '
            Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.7997989654541R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox50.Name = "TextBox50"
            Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6945837736129761R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox50.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox50.Style.Color = System.Drawing.Color.Navy
            Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox50.Value = "CF"
            '
            'TextBox65
            '
            Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.099800109863281R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox65.Name = "TextBox65"
            Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6997989416122437R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox65.Style.Color = System.Drawing.Color.Navy
            Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox65.Value = "= Fields.Data.NotaExame"
            '
            'TextBox66
            '
            Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox66.Name = "TextBox66"
            Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6998006701469421R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox66.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox66.Style.Color = System.Drawing.Color.Navy
            Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox66.Value = "PF"
            '
            'TextBox68
            '
            Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6995986700057983R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox68.Style.Color = System.Drawing.Color.Navy
            Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox68.Value = "= Fields.Data.NotaPeriodo"
            '
            'TextBox67
            '
            Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.223750114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox67.Name = "TextBox67"
            Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.476250022649765R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox67.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox67.Style.Color = System.Drawing.Color.Navy
            Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox67.Value = "N"
            '
            'TextBox69
            '
            Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.15000052750110626R))
            Me.TextBox69.Name = "TextBox69"
            Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
            Me.TextBox69.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox69.Style.Color = System.Drawing.Color.Navy
            Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox69.Value = "= Fields.Data.Disciplina"
            '
            'GroupFooterSection4
            '
            Me.GroupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
            Me.GroupFooterSection4.Name = "GroupFooterSection4"
            '
            'GroupHeaderSection4
            '
            formattingRule7.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
            formattingRule7.Style.Visible = False
            Me.GroupHeaderSection4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
            Me.GroupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
            Me.GroupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46, Me.TextBox49})
            Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
            '
            'TextBox46
            '
            formattingRule8.Filters.Add(New Telerik.Reporting.Filter("=Fields.Conf.MostraNotaDominio", Telerik.Reporting.FilterOperator.Equal, "False"))
            formattingRule8.Style.Visible = False
            Me.TextBox46.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
            Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox46.Name = "TextBox46"
            Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4672915935516357R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox46.Style.Color = System.Drawing.Color.Black
            Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox46.Value = "= Fields.Data.ClassDominio"
            '
            'TextBox49
            '
            Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.168286408898439E-09R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox49.Name = "TextBox49"
            Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.468966484069824R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.LightGray
            Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox49.Style.Color = System.Drawing.Color.Navy
            Me.TextBox49.Style.Font.Bold = True
            Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox49.Value = "= Fields.Data.Dominio"
            '
            'pageHeaderSection1
            '
            Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.799999713897705R)
            Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.pbLogoEsquerda, Me.pbLogoDireita})
            Me.pageHeaderSection1.Name = "pageHeaderSection1"
            '
            'txtNomeEscola
            '
            Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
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
            Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoCentral.Name = "pbLogoCentral"
            Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'Shape1
            '
            Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
            Me.Shape1.Name = "Shape1"
            Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
            Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
            Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape1.Style.Color = System.Drawing.Color.Navy
            Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
            '
            'Shape2
            '
            Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.632291555404663R))
            Me.Shape2.Name = "Shape2"
            Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
            Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
            Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
            Me.Shape2.Style.Color = System.Drawing.Color.Silver
            Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
            '
            'pbLogoEsquerda
            '
            Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
            Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'pbLogoDireita
            '
            Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.pbLogoDireita.Name = "pbLogoDireita"
            Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
            Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
            '
            'detail
            '
            formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = True And Fields.Data.Parametro = '' And Fields.Data.Classificacao = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
            formattingRule9.Style.Visible = False
            formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Classificacao = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
            formattingRule10.Style.Visible = False
            formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= IIf(Fields.Conf.Intercalar = False And Fields.Data.Parametro = '', True, False)", Telerik.Reporting.FilterOperator.Equal, "True"))
            formattingRule11.Style.Visible = False
            formattingRule12.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.Classificacao", Telerik.Reporting.FilterOperator.Equal, ""))
            formattingRule12.Style.Visible = False
            Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule10, formattingRule11, formattingRule12})
            Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5998987555503845R)
            Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
            Me.detail.Name = "detail"
            '
            'Panel1
            '
            Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
            Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.08103187382221222R))
            Me.Panel1.Name = "Panel1"
            Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.48958396911621R), Telerik.Reporting.Drawing.Unit.Cm(0.5187667608261108R))
            Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            '
            'TextBox48
            '
            Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox48.Name = "TextBox48"
            Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.59708309173584R), Telerik.Reporting.Drawing.Unit.Cm(0.4998992085456848R))
            Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox48.Style.Color = System.Drawing.Color.Black
            Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
            Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox48.Value = "= Fields.Data.Parametro"
            '
            'TextBox47
            '
            formattingRule13.Filters.Add(New Telerik.Reporting.Filter("=Fields.Data.Classificacao", Telerik.Reporting.FilterOperator.Equal, Nothing))
            formattingRule13.Style.Color = System.Drawing.Color.White
            Me.TextBox47.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
            Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.597283363342285R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.TextBox47.Name = "TextBox47"
            Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.889999866485596R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox47.Style.Color = System.Drawing.Color.Navy
            Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox47.TextWrap = False
            Me.TextBox47.Value = "= Fields.Data.Classificacao"
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.699997663497925R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape3, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, panel1, panel2, Me.TextBox1, Me.TextBox164})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            '
            'Shape3
            '
            Me.Shape3.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right) _
                        Or Telerik.Reporting.AnchoringStyles.Bottom), Telerik.Reporting.AnchoringStyles)
            Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0999959707260132R))
            Me.Shape3.Name = "Shape3"
            Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
            Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.93832015991211R), Telerik.Reporting.Drawing.Unit.Cm(0.22750979661941528R))
            Me.Shape3.Stretch = True
            Me.Shape3.Style.Color = System.Drawing.Color.Silver
            Me.Shape3.Style.LineColor = System.Drawing.Color.Silver
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtTelfEscola.CanShrink = True
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.99999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.38999605178833R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Bold = False
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtTelfEscola.Value = ""
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtFaxEscola.CanShrink = False
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.998543739318848R), Telerik.Reporting.Drawing.Unit.Cm(1.7901942729949951R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Bold = False
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtFaxEscola.Value = ""
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
            Me.txtEmailEscola.CanShrink = True
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998948097229004R), Telerik.Reporting.Drawing.Unit.Cm(2.1903915405273438R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.001049041748047R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Bold = False
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
            Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEmailEscola.Value = ""
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
            Me.txtIDRelatorio.CanShrink = True
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.38999605178833R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Bold = False
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtIDRelatorio.Value = ""
            '
            'txtMoradaEscola
            '
            Me.txtMoradaEscola.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
            Me.txtMoradaEscola.CanShrink = True
            Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(1.38999605178833R))
            Me.txtMoradaEscola.Name = "txtMoradaEscola"
            Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.998344421386719R), Telerik.Reporting.Drawing.Unit.Cm(0.8001975417137146R))
            Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEscola.Style.Font.Bold = False
            Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
            Me.txtMoradaEscola.Value = ""
            '
            'TextBox1
            '
            Me.TextBox1.Format = "{0:d}"
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1903915405273438R))
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.TextBox1.Style.Color = System.Drawing.Color.Gray
            Me.TextBox1.Style.Font.Bold = False
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.Value = "Impresso em:"
            '
            'TextBox164
            '
            Me.TextBox164.Format = "{0:d}"
            Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4812498092651367R), Telerik.Reporting.Drawing.Unit.Cm(2.1903915405273438R))
            Me.TextBox164.Name = "TextBox164"
            Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.71875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.TextBox164.Style.Color = System.Drawing.Color.Gray
            Me.TextBox164.Style.Font.Bold = False
            Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox164.Value = "= Now()"
            '
            'ReportHeaderSection1
            '
            Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R)
            Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27, Me.txtEncEducacao, Me.txtMorada, Me.txtLocalidade, Me.txtCodigoPostal})
            Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
            '
            'TextBox27
            '
            Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.500000476837158R))
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox27.Style.Color = System.Drawing.Color.Black
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.Value = "Exmo(s) Senhor(es)"
            '
            'txtEncEducacao
            '
            Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.90000057220459R))
            Me.txtEncEducacao.Name = "txtEncEducacao"
            Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtEncEducacao.Style.Color = System.Drawing.Color.Black
            Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtEncEducacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEncEducacao.Value = ""
            '
            'txtMorada
            '
            Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(3.3000009059906006R))
            Me.txtMorada.Name = "txtMorada"
            Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtMorada.Style.Color = System.Drawing.Color.Black
            Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtMorada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtMorada.Value = ""
            '
            'txtLocalidade
            '
            Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(3.700000047683716R))
            Me.txtLocalidade.Name = "txtLocalidade"
            Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtLocalidade.Style.Color = System.Drawing.Color.Black
            Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtLocalidade.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtLocalidade.Value = ""
            '
            'txtCodigoPostal
            '
            Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499999046325684R), Telerik.Reporting.Drawing.Unit.Cm(4.100000381469727R))
            Me.txtCodigoPostal.Name = "txtCodigoPostal"
            Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtCodigoPostal.Style.Color = System.Drawing.Color.Black
            Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtCodigoPostal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtCodigoPostal.Value = ""
            '
            'ReportFooterSection1
            '
            Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7999996542930603R)
            Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAvaliacaoGlobal})
            Me.ReportFooterSection1.Name = "ReportFooterSection1"
            '
            'SubReportAvaliacaoGlobal
            '
            formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.Conf.MostraAvaliacaoGlobal", Telerik.Reporting.FilterOperator.Equal, "False"))
            formattingRule14.Style.Visible = False
            Me.SubReportAvaliacaoGlobal.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
            Me.SubReportAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
            Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
            instanceReportSource1.ReportDocument = Me.ParametroAvaliacao1
            Me.SubReportAvaliacaoGlobal.ReportSource = instanceReportSource1
            Me.SubReportAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.989582061767578R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            '
            'ObjectDataSource1
            '
            Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.EB060_EX.Source)
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            '
            'EB060_EX
            '
            Me.DataSource = Me.ObjectDataSource1
            group11.GroupFooter = Me.GroupFooterSection6
            group11.GroupHeader = Me.GroupHeaderSection6
            group11.Name = "Group6"
            group12.GroupFooter = Me.GroupFooterSection5
            group12.GroupHeader = Me.GroupHeaderSection5
            group12.Name = "Group5"
            group13.GroupFooter = Me.GroupFooterSection1
            group13.GroupHeader = Me.GroupHeaderSection1
            group13.Name = "Group1"
            group14.GroupFooter = Me.GroupFooterSection2
            group14.GroupHeader = Me.GroupHeaderSection2
            group14.Name = "Group2"
            group2.GroupFooter = Me.GroupFooterSection3
            group2.GroupHeader = Me.GroupHeaderSection3
            group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disciplina"))
            group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.All
            group2.Name = "Group3"
            group3.GroupFooter = Me.GroupFooterSection4
            group3.GroupHeader = Me.GroupHeaderSection4
            group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
            group3.Name = "Group4"
            Me.Groups.AddRange(New Telerik.Reporting.Group() {group11, group12, group13, group14, group2, group3})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection6, Me.GroupFooterSection6, Me.GroupHeaderSection5, Me.GroupFooterSection5, Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
            Me.Name = "RelatorioEB060_EX"
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
            Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
            CType(Me.ParametroAvaliacao1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
    End Class
End Namespace
