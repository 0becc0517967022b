' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos.AN26A
Partial Class Relatorio
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.Group1 = New Telerik.Reporting.Group()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.txtSituacao1 = New Telerik.Reporting.TextBox()
        Me.txtSituacao2 = New Telerik.Reporting.TextBox()
        Me.txtSituacao4 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.txtAnoCurricular1 = New Telerik.Reporting.TextBox()
        Me.txtCabAnoLetivo1 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.txtAnoCurricular2 = New Telerik.Reporting.TextBox()
        Me.txtCabAnoLetivo2 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.txtAnoCurricular4 = New Telerik.Reporting.TextBox()
        Me.txtCabAnoLetivo4 = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.txtSituacao3 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtAnoCurricular3 = New Telerik.Reporting.TextBox()
        Me.txtCabAnoLetivo3 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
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
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.Group1.Name = "Group1"
        Me.GroupFooterSection1.Name = "GroupFooterSection1"
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        Me.TextBox214.Name = "TextBox214"
        Me.Table1.Name = "Table1"
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox166.Name = "TextBox166"
        Me.txtSituacao1.Name = "txtSituacao1"
        Me.txtSituacao2.Name = "txtSituacao2"
        Me.txtSituacao4.Name = "txtSituacao4"
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox131.Name = "TextBox131"
        Me.txtAnoCurricular1.Name = "txtAnoCurricular1"
        Me.txtCabAnoLetivo1.Name = "txtCabAnoLetivo1"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox133.Name = "TextBox133"
        Me.txtAnoCurricular2.Name = "txtAnoCurricular2"
        Me.txtCabAnoLetivo2.Name = "txtCabAnoLetivo2"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox141.Name = "TextBox141"
        Me.txtAnoCurricular4.Name = "txtAnoCurricular4"
        Me.txtCabAnoLetivo4.Name = "txtCabAnoLetivo4"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox48.Name = "TextBox48"
        Me.txtSituacao3.Name = "txtSituacao3"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox41.Name = "TextBox41"
        Me.txtAnoCurricular3.Name = "txtAnoCurricular3"
        Me.txtCabAnoLetivo3.Name = "txtCabAnoLetivo3"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox50.Name = "TextBox50"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.Panel2.Name = "Panel2"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox21.Name = "TextBox21"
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
        Me.Panel3.Name = "Panel3"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox30.Name = "TextBox30"
        Me.PictureBox1.Name = "PictureBox1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox1.Name = "TextBox1"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox214, Me.Table1, Me.TextBox124, Me.TextBox127, Me.TextBox56, Me.TextBox132, Me.TextBox135, Me.TextBox138, Me.TextBox145, Me.TextBox147, Me.TextBox151, Me.TextBox155, Me.TextBox164, Me.TextBox166, Me.txtSituacao1, Me.txtSituacao2, Me.txtSituacao4, Me.TextBox167, Me.TextBox170, Me.TextBox173, Me.TextBox139, Me.TextBox137, Me.TextBox134, Me.TextBox131, Me.txtAnoCurricular1, Me.txtCabAnoLetivo1, Me.TextBox60, Me.TextBox128, Me.TextBox133, Me.txtAnoCurricular2, Me.txtCabAnoLetivo2, Me.TextBox58, Me.TextBox130, Me.TextBox126, Me.TextBox141, Me.txtAnoCurricular4, Me.txtCabAnoLetivo4, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtEmailEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.TextBox35, Me.TextBox42, Me.TextBox48, Me.txtSituacao3, Me.TextBox37, Me.TextBox34, Me.TextBox47, Me.TextBox41, Me.txtAnoCurricular3, Me.txtCabAnoLetivo3, Me.TextBox38, Me.TextBox49, Me.TextBox43, Me.TextBox28, Me.TextBox27, Me.TextBox50, Me.Shape1, Me.Shape2, Me.Panel2, Me.TextBox25, Me.TextBox24, Me.TextBox22, Me.TextBox23, Me.TextBox6, Me.TextBox21, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.Panel3, Me.TextBox8, Me.TextBox9, Me.TextBox26, Me.TextBox29, Me.TextBox32, Me.TextBox40, Me.TextBox4, Me.TextBox30, Me.PictureBox1, Me.TextBox3, Me.TextBox33, Me.TextBox1, Me.pbLogoCentral, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.Group1.GroupHeader = Me.GroupHeaderSection1
        Me.Group1.GroupFooter = Me.GroupFooterSection1
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Me.Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection})
        ' The fields AN26's designer binds to the controls of the same names.
        Me.TextBox214.Value = "= Fields.Legenda"
        Me.TextBox13.Value = "= Fields.NomeAluno"
        Me.TextBox9.Value = "= Fields.NumProcesso"
        Me.TextBox14.Value = "= Fields.Naturalidade"
        Me.TextBox22.Value = "= Fields.Provincia"
        Me.TextBox17.Value = "= Fields.Municipio"
        Me.TextBox6.Value = "= Fields.DataNascimento"
        Me.TextBox18.Value = "= Fields.TipoDocID"
        Me.TextBox19.Value = "= Fields.NumDocID"
        Me.TextBox15.Value = "= Fields.NomePai"
        Me.TextBox25.Value = "= Fields.NomeMae"
        Me.TextBox26.Value = "= Fields.Morada"
        Me.TextBox30.Value = "= Fields.ProvinciaMorada"
        Me.TextBox40.Value = "= Fields.Telefones"
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.FotografiaAluno"))
        LayoutSimples.Colunas(Me.Table1, {"Disciplina", "CAP1", "CPE1", "CF1", "EREC1", "CAP2", "CPE2", "CF2", "EREC2", "CAP3", "CPE3", "CF3", "EREC3"},
            celulas:={Me.TextBox56, Me.TextBox138, Me.TextBox135, Me.TextBox132, Nothing, Me.TextBox124, Me.TextBox145, Me.TextBox127, Me.TextBox34, Me.TextBox147, Me.TextBox151, Me.TextBox155, Me.TextBox164})
        Me.Name = "Relatorio"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
