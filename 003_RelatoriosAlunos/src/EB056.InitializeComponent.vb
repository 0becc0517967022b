' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EB056
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.lblNumeroAluno = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Group3 = New Telerik.Reporting.Group()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Group2 = New Telerik.Reporting.Group()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtNProcesso = New Telerik.Reporting.TextBox()
        Me.txtNivel = New Telerik.Reporting.TextBox()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.htmlSinteseDescritiva = New Telerik.Reporting.HtmlTextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.htmlApreciacaoGlobal = New Telerik.Reporting.HtmlTextBox()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.txtAvaliacaoECT = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtAvaliacaoPAF = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox15.Name = "TextBox15"
        Me.lblNumeroAluno.Name = "lblNumeroAluno"
        Me.TextBox10.Name = "TextBox10"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox58.Name = "TextBox58"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.Group3.Name = "Group3"
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox37.Name = "TextBox37"
        Me.Group2.Name = "Group2"
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        Me.SubReportAvaliacaoGlobal.ReportSource = New Telerik.Reporting.InstanceReportSource With {.ReportDocument = Me.ParametroAvaliacao1}
        Me.Shape2.Name = "Shape2"
        Me.Shape1.Name = "Shape1"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtMorada.Name = "txtMorada"
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNProcesso.Name = "txtNProcesso"
        Me.txtNivel.Name = "txtNivel"
        Me.txtTransita.Name = "txtTransita"
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.htmlSinteseDescritiva.Name = "htmlSinteseDescritiva"
        Me.Panel1.Name = "Panel1"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox47.Name = "TextBox47"
        Me.htmlTurma.Name = "htmlTurma"
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.Shape3.Name = "Shape3"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox62.Name = "TextBox62"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox164.Name = "TextBox164"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.htmlApreciacaoGlobal.Name = "htmlApreciacaoGlobal"
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.txtAvaliacaoECT.Name = "txtAvaliacaoECT"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.txtAvaliacaoPAF.Name = "txtAvaliacaoPAF"
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.Panel5.Name = "Panel5"
        'sections as the EB056_ELRALOR designer places the same controls, and EA056's designer of this
        'report the "Faltas"/"Aulas" titles (groupHeaderSection) and the group order: header data once,
        'each subject, domain and parameter row once, the footers once
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCodigoPostal, Me.txtLocalidade, Me.txtMorada, Me.txtEncEducacao, Me.TextBox27})
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNivel, Me.TextBox15, Me.txtNProcesso, Me.lblNumeroAluno, Me.txtAnoLetivoPeriodo, Me.TextBox10, Me.txtNomeAluno, Me.htmlTurma})
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAvaliacaoECT, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.txtAvaliacaoPAF})
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox52, Me.TextBox62, Me.txtMedidasApoio, Me.htmlApreciacaoGlobal})
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox23, Me.TextBox22})
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox28, Me.TextBox26, Me.TextBox30, Me.TextBox8, Me.TextBox33, Me.TextBox16, Me.TextBox18, Me.TextBox17, Me.TextBox21, Me.TextBox20, Me.TextBox38, Me.TextBox19, Me.TextBox34, Me.TextBox35})
        Me.GroupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.htmlSinteseDescritiva})
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox46, Me.TextBox37})
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtTituloDocente, Me.TextBox58, Me.Shape3, Me.TextBox60, Me.TextBox59, Me.TextBox66, Me.TextBox164, Me.Panel5})
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTransita, Me.SubReportAvaliacaoGlobal})
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Dim group5 As New Telerik.Reporting.Group With {.GroupHeader = Me.GroupHeaderSection5, .GroupFooter = Me.GroupFooterSection5}
        Dim group4 As New Telerik.Reporting.Group With {.GroupFooter = Me.GroupFooterSection4}
        Dim groupTitulos As New Telerik.Reporting.Group With {.GroupHeader = Me.groupHeaderSection, .GroupFooter = Me.groupFooterSection}
        Me.Group3.GroupHeader = Me.GroupHeaderSection3
        Me.Group3.GroupFooter = Me.GroupFooterSection3
        Me.Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disciplina"))
        Me.Group2.GroupHeader = Me.GroupHeaderSection2
        Me.Group2.GroupFooter = Me.GroupFooterSection2
        Me.Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1, group5, group4, groupTitulos, Me.Group3, Me.Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.ReportFooterSection1, Me.GroupFooterSection3, Me.GroupFooterSection2, Me.GroupHeaderSection2, Me.GroupHeaderSection3, Me.GroupFooterSection4, Me.GroupHeaderSection5, Me.groupHeaderSection, Me.groupFooterSection, Me.GroupFooterSection5})
        Me.Name = "EB056"
        'each row's subject and its mark, domain, parameter, attendance counts and descriptive summary,
        'reached from the row's Data in the boxes the EB056_ELRALOR designer binds them to
        For Each caixa In {Tuple.Create(Me.TextBox25, "Disciplina"), Tuple.Create(Me.TextBox26, "Avaliacao_Qualitativa"), Tuple.Create(Me.TextBox46, "Dominio"), Tuple.Create(Me.TextBox37, "Class_Dominio"),
                           Tuple.Create(Me.TextBox48, "Parametro"), Tuple.Create(Me.TextBox47, "Classificacao"), Tuple.Create(Me.TextBox8, "A_Previstas"), Tuple.Create(Me.TextBox16, "A_Dadas"),
                           Tuple.Create(Me.TextBox17, "A_Assistidas"), Tuple.Create(Me.TextBox20, "F_Justificadas"), Tuple.Create(Me.TextBox19, "F_Injustificadas"), Tuple.Create(Me.TextBox35, "F_Total")}
            caixa.Item1.Value = "= Fields.Data." & caixa.Item2
        Next
        Me.htmlSinteseDescritiva.Value = "= Fields.Data.SinteseDescritiva"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
