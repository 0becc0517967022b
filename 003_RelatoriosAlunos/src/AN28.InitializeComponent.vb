' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class AN28
    Private Sub InitializeComponent()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtLegenda = New Telerik.Reporting.HtmlTextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Group2 = New Telerik.Reporting.Group()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtCF = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.Group3 = New Telerik.Reporting.Group()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodo = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.lblMedidasApoio = New Telerik.Reporting.TextBox()
        Me.lblApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.HtmlTextBox()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.GroupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.panelLegenda = New Telerik.Reporting.Panel()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtTituloCF = New Telerik.Reporting.TextBox()
        Me.txtTituloCPECE = New Telerik.Reporting.TextBox()
        Me.txtTituloCAP = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.txtCPECE = New Telerik.Reporting.TextBox()
        Me.txtCAP = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox27.Name = "TextBox27"
        Me.txtLegenda.Name = "txtLegenda"
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox11.Name = "TextBox11"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox2.Name = "TextBox2"
        Me.Group2.Name = "Group2"
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.txtCF.Name = "txtCF"
        Me.txtCF.Value = "= Fields.Data.CF"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox45.Name = "TextBox45"
        Me.Group3.Name = "Group3"
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox25.Name = "TextBox25"
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        Me.SubReportAvaliacaoGlobal.ReportSource = New Telerik.Reporting.InstanceReportSource With {.ReportDocument = Me.ParametroAvaliacao1}
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtAnoLetivoPeriodo.Name = "txtAnoLetivoPeriodo"
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtTransita.Name = "txtTransita"
        Me.txtTituloDocente.Name = "txtTituloDocente"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.lblMedidasApoio.Name = "lblMedidasApoio"
        Me.lblApreciacaoGlobal.Name = "lblApreciacaoGlobal"
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.Panel1.Name = "Panel1"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox47.Name = "TextBox47"
        Me.txtTurma.Name = "txtTurma"
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.GroupHeaderSection4.Name = "GroupHeaderSection4"
        Me.GroupFooterSection4.Name = "GroupFooterSection4"
        Me.GroupHeaderSection5.Name = "GroupHeaderSection5"
        Me.GroupFooterSection5.Name = "GroupFooterSection5"
        Me.TextBox111.Name = "TextBox111"
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.panelLegenda.Name = "panelLegenda"
        Me.Panel4.Name = "Panel4"
        Me.txtTituloCF.Name = "txtTituloCF"
        Me.txtTituloCPECE.Name = "txtTituloCPECE"
        Me.txtTituloCAP.Name = "txtTituloCAP"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox33.Name = "TextBox33"
        Me.Panel5.Name = "Panel5"
        Me.txtCPECE.Name = "txtCPECE"
        Me.txtCPECE.Value = "= Fields.Data.CPECE"
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Value = "= Fields.Data.CAP"
        'sections and row bindings as EB003's designer places and binds the same controls: header data
        'once, each subject with its marks and summary, each domain and each parameter row once, the
        'footers once; the third-term columns' titles (Panel4) once with the student, their marks (Panel5)
        'in each subject's row
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.panelLegenda.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox2})
        Me.GroupFooterSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReportAvaliacaoGlobal, Me.panelLegenda})
        Me.GroupFooterSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.lblMedidasApoio, Me.txtApreciacaoGlobal, Me.txtMedidasApoio, Me.lblApreciacaoGlobal})
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTituloCF, Me.txtTituloCPECE, Me.txtTituloCAP, Me.TextBox31, Me.TextBox32, Me.TextBox33})
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtCicloEnsino, Me.txtNomeAluno, Me.TextBox11, Me.txtAnoLetivoPeriodo, Me.txtTurma, Me.Panel4})
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCAP, Me.txtCPECE, Me.txtCF})
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox12, Me.TextBox26, Me.TextBox27, Me.TextBox6, Me.TextBox5, Me.TextBox4, Me.TextBox10, Me.TextBox20, Me.TextBox19, Me.TextBox13, Me.TextBox14, Me.TextBox18, Me.TextBox21, Me.TextBox17, Me.TextBox16, Me.TextBox22, Me.TextBox15, Me.TextBox23, Me.Panel5})
        Me.GroupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24, Me.TextBox25})
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox47})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTransita})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtTituloDocente, Me.TextBox3, Me.TextBox44, Me.TextBox45, Me.TextBox111, Me.txt_Impressao, Me.txtLegenda})
        Dim groupLegenda As New Telerik.Reporting.Group With {.GroupHeader = Me.GroupHeaderSection5, .GroupFooter = Me.GroupFooterSection5}
        Dim groupObservacoes As New Telerik.Reporting.Group With {.GroupHeader = Me.GroupHeaderSection4, .GroupFooter = Me.GroupFooterSection4}
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Group2.GroupHeader = Me.GroupHeaderSection2
        Me.Group2.GroupFooter = Me.GroupFooterSection2
        Me.Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disc1"))
        Me.Group3.GroupHeader = Me.GroupHeaderSection3
        Me.Group3.GroupFooter = Me.GroupFooterSection3
        Me.Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        Me.Groups.AddRange(New Telerik.Reporting.Group() {groupLegenda, groupObservacoes, Me.Group1, Me.Group2, Me.Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.GroupFooterSection2, Me.ReportFooterSection1, Me.GroupFooterSection3, Me.GroupHeaderSection3, Me.GroupHeaderSection2, Me.pageFooterSection1, Me.GroupHeaderSection4, Me.GroupFooterSection4, Me.GroupHeaderSection5, Me.GroupFooterSection5})
        Me.Name = "AN28"
        'each row's subject and its marks (MAC, CPP and the term's mark in the boxes declared with their
        'legend), attendance counts, domain, parameter and descriptive summary, reached from the row's Data
        For Each caixa In {Tuple.Create(Me.TextBox2, "Disc1"), Tuple.Create(Me.TextBox12, "MAC"), Tuple.Create(Me.TextBox26, "CPP"), Tuple.Create(Me.TextBox27, "Classif_Disc"),
                           Tuple.Create(Me.TextBox20, "APrevistas"), Tuple.Create(Me.TextBox19, "ADadas"), Tuple.Create(Me.TextBox18, "AAssistidas"), Tuple.Create(Me.TextBox21, "FJustificadas"),
                           Tuple.Create(Me.TextBox22, "FInjustificadas"), Tuple.Create(Me.TextBox23, "Total"), Tuple.Create(Me.TextBox24, "Dominio"), Tuple.Create(Me.TextBox25, "Classif_Dominio"),
                           Tuple.Create(Me.TextBox1, "Parametro"), Tuple.Create(Me.TextBox47, "Classificacao")}
            caixa.Item1.Value = "= Fields.Data." & caixa.Item2
        Next
        Me.HtmlTextBox1.Value = "= Fields.Data.SD1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
