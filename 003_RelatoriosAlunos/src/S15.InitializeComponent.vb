' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class S15
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtImpressos = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.txtDocente = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.Group2 = New Telerik.Reporting.Group()
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.Group3 = New Telerik.Reporting.Group()
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtAnoPeriodo = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.PanelCodigoPostal = New Telerik.Reporting.Panel()
        Me.PanelLocalidade = New Telerik.Reporting.Panel()
        Me.PanelMorada = New Telerik.Reporting.Panel()
        Me.PanelEncEducacao = New Telerik.Reporting.Panel()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtImpressos.Name = "txtImpressos"
        Me.TextBox115.Name = "TextBox115"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.Panel1.Name = "Panel1"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox5.Name = "TextBox5"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.Panel9.Name = "Panel9"
        Me.txtDocente.Name = "txtDocente"
        Me.TextBox122.Name = "TextBox122"
        Me.Panel10.Name = "Panel10"
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox124.Name = "TextBox124"
        Me.Group2.Name = "Group2"
        Me.GroupFooterSection2.Name = "GroupFooterSection2"
        Me.GroupHeaderSection2.Name = "GroupHeaderSection2"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox67.Name = "TextBox67"
        Me.Group3.Name = "Group3"
        Me.GroupFooterSection3.Name = "GroupFooterSection3"
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox50.Name = "TextBox50"
        Me.Shape2.Name = "Shape2"
        Me.Shape1.Name = "Shape1"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox71.Name = "TextBox71"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtAnoPeriodo.Name = "txtAnoPeriodo"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.TextBox164.Name = "TextBox164"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox111.Name = "TextBox111"
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.PanelCodigoPostal.Name = "PanelCodigoPostal"
        Me.PanelLocalidade.Name = "PanelLocalidade"
        Me.PanelMorada.Name = "PanelMorada"
        Me.PanelEncEducacao.Name = "PanelEncEducacao"
        Me.txtImpresso.Name = "txtImpresso"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtImpressos, Me.TextBox115, Me.TextBox2, Me.Panel1, Me.TextBox23, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox10, Me.TextBox9, Me.TextBox8, Me.TextBox7, Me.TextBox6, Me.TextBox5, Me.Panel9, Me.txtDocente, Me.TextBox122, Me.Panel10, Me.TextBox123, Me.TextBox124, Me.TextBox37, Me.TextBox39, Me.TextBox47, Me.TextBox40, Me.TextBox41, Me.TextBox49, Me.TextBox42, Me.TextBox43, Me.TextBox45, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox36, Me.TextBox38, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox3, Me.TextBox11, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox44, Me.TextBox46, Me.TextBox48, Me.TextBox50, Me.Shape2, Me.Shape1, Me.TextBox52, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.txtTelfEscola, Me.txtAnoPeriodo, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.TextBox164, Me.TextBox114, Me.TextBox113, Me.TextBox112, Me.TextBox110, Me.TextBox111, Me.HtmlTextBox2, Me.PanelCodigoPostal, Me.PanelLocalidade, Me.PanelMorada, Me.PanelEncEducacao, Me.txtImpresso})
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Group2.GroupHeader = Me.GroupHeaderSection2
        Me.Group2.GroupFooter = Me.GroupFooterSection2
        Me.Group3.GroupHeader = Me.GroupHeaderSection3
        Me.Group3.GroupFooter = Me.GroupFooterSection3
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1, Me.Group2, Me.Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.GroupFooterSection2, Me.GroupHeaderSection2, Me.GroupFooterSection3, Me.GroupHeaderSection3, Me.ReportFooterSection1, Me.groupHeaderSection})
        ' No declared control's name shows a field but the panels' (the panels New hides when their
        ' field is blank): the student's fields (the first row's, which New seeds) in the report
        ' header, each of those panels' in its panel, Transita hidden unless MostraTransita; each
        ' subject row in the detail.
        For Each painel In New Dictionary(Of Telerik.Reporting.Panel, String) From {
                {Me.PanelEncEducacao, "EncEducacao"}, {Me.PanelMorada, "Morada"}, {Me.PanelLocalidade, "Localidade"}, {Me.PanelCodigoPostal, "CodPostal"}}
            painel.Key.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txt" & painel.Value, .Value = "= Fields." & painel.Value})
            Me.ReportHeaderSection1.Items.Add(painel.Key)
        Next
        LayoutSimples.Campos(Me.ReportHeaderSection1, {"NomeAluno", "NumProcesso", "Ano", "Turma", "Nivel", "MedidasApoio", "ApreciacaoGlobal", "Transita"})
        Me.ReportHeaderSection1.Items("txtTransita").ConditionalFormatting.Add(LayoutSimples.Esconde("MostraTransita", "False"))
        LayoutSimples.Campos(Me.detail, {"Disciplina", "Nota3P", "CIF", "EX", "CFD", "SIT", "A_Previstas", "A_Dadas", "A_Assistidas", "F_Justificadas", "F_Injustificadas", "F_Total"})
        Me.Name = "S15"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
