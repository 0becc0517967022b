' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EA016EX
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Group2 = New Telerik.Reporting.Group()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.SubReportAvaliacaoGlobal = New Telerik.Reporting.SubReport()
        Me.ParametroAvaliacao1 = New Relatorios.Alunos.ParametroAvaliacao()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsino = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtPeriodo = New Telerik.Reporting.TextBox()
        Me.txtAno = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtMedidasApoio = New Telerik.Reporting.TextBox()
        Me.txtApreciacaoGlobal = New Telerik.Reporting.TextBox()
        Me.txtTransita = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.txtAlineas = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox4.Name = "TextBox4"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox5.Name = "TextBox5"
        Me.Group2.Name = "Group2"
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox116.Name = "TextBox116"
        Me.Panel9.Name = "Panel9"
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox122.Name = "TextBox122"
        Me.Panel10.Name = "Panel10"
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox124.Name = "TextBox124"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox110.Name = "TextBox110"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox30.Name = "TextBox30"
        Me.Panel2.Name = "Panel2"
        Me.TextBox26.Name = "TextBox26"
        Me.SubReportAvaliacaoGlobal.Name = "SubReportAvaliacaoGlobal"
        Me.SubReportAvaliacaoGlobal.ReportSource = New Telerik.Reporting.InstanceReportSource With {.ReportDocument = Me.ParametroAvaliacao1}
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtCicloEnsino.Name = "txtCicloEnsino"
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtPeriodo.Name = "txtPeriodo"
        Me.txtAno.Name = "txtAno"
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtTransita.Name = "txtTransita"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.txtAlineas.Name = "txtAlineas"
        Me.Panel1.Name = "Panel1"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox47.Name = "TextBox47"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox24.Name = "TextBox24"
        'sections and row bindings as S016EX's designer places and binds the same controls: header data
        'once, each subject with its marks and summary, each domain and each parameter row once, the
        'result, subreport, appraisal and support measures once (the report footer), signatures and
        'legend in the page footer; the subject's Grau in TextBox20, the box its row declares beside them
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.TextBox1, Me.TextBox24})
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoLetivo, Me.txtPeriodo, Me.TextBox26, Me.txtAno})
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox30, Me.txtNomeAluno, Me.txtCicloEnsino, Me.Panel2})
        Me.GroupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox41, Me.TextBox40, Me.TextBox22, Me.TextBox23, Me.TextBox21, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox5})
        Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox1})
        Me.GroupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.TextBox33})
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox48, Me.TextBox47})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTransita, Me.SubReportAvaliacaoGlobal, Me.TextBox113, Me.txtApreciacaoGlobal, Me.TextBox110, Me.txtMedidasApoio})
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox121, Me.TextBox122})
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox123, Me.TextBox124})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAlineas, Me.Panel9, Me.Panel10, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.TextBox4, Me.TextBox116})
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Disc1"))
        Me.Group2.GroupHeader = Me.GroupHeaderSection2
        Me.Group2.GroupFooter = Me.GroupFooterSection2
        Me.Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Data.Dominio"))
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1, Me.Group2})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.GroupFooterSection2, Me.GroupHeaderSection2, Me.ReportFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "EA016EX"
        'each row's subject, its marks and situation, attendance counts, degree, domain and parameter,
        'reached from the row's Data
        For Each caixa In {Tuple.Create(Me.TextBox2, "Disc1"), Tuple.Create(Me.TextBox41, "SIT"), Tuple.Create(Me.TextBox40, "Ex"), Tuple.Create(Me.TextBox22, "CFD"), Tuple.Create(Me.TextBox23, "CIF"),
                           Tuple.Create(Me.TextBox21, "Nota3P"), Tuple.Create(Me.TextBox8, "APrevistas"), Tuple.Create(Me.TextBox9, "ADadas"), Tuple.Create(Me.TextBox11, "AAssistidas"),
                           Tuple.Create(Me.TextBox17, "FJustificadas"), Tuple.Create(Me.TextBox16, "FInjustificadas"), Tuple.Create(Me.TextBox14, "Total"), Tuple.Create(Me.TextBox20, "Grau"),
                           Tuple.Create(Me.TextBox42, "Dominio"), Tuple.Create(Me.TextBox33, "ClassificacaoDominio"), Tuple.Create(Me.TextBox48, "Parametro"), Tuple.Create(Me.TextBox47, "Classificacao")}
            caixa.Item1.Value = "= Fields.Data." & caixa.Item2
        Next
        Me.HtmlTextBox1.Value = "= Fields.Data.SD1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
