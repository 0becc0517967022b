' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class AE017
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.txt_MoradaAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.txt_TelefoneAlunoAtualizacao = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtFrequentou = New Telerik.Reporting.HtmlTextBox()
        Me.groupToWhitePage = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.SubReportAutorizacaoSaidaDaEscola = New Telerik.Reporting.SubReport()
        Me.CheckBox1 = New Telerik.Reporting.CheckBox()
        Me.CheckBox2 = New Telerik.Reporting.CheckBox()
        Me.CheckBox3 = New Telerik.Reporting.CheckBox()
        Me.CheckBox4 = New Telerik.Reporting.CheckBox()
        Me.SubDisciplinaFrequenciaFacultativa1 = New Relatorios.Alunos.SubEducacaoMoralReligiosa()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.SubAutorizacaoSaidaDaEscola1 = New Relatorios.Alunos.SubAutorizacaoSaidaDaEscola()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.txt_MoradaAlunoAtualizacao.Name = "txt_MoradaAlunoAtualizacao"
        Me.txt_TelefoneAlunoAtualizacao.Name = "txt_TelefoneAlunoAtualizacao"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox75.Name = "TextBox75"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox131.Name = "TextBox131"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.Panel4.Name = "Panel4"
        Me.Shape6.Name = "Shape6"
        Me.Panel5.Name = "Panel5"
        Me.Shape7.Name = "Shape7"
        Me.txtFrequentou.Name = "txtFrequentou"
        Me.groupToWhitePage.Name = "groupToWhitePage"
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.SubReportAutorizacaoSaidaDaEscola.Name = "SubReportAutorizacaoSaidaDaEscola"
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox4.Name = "CheckBox4"
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.TextBox22.Name = "TextBox22"
        Me.Table1.Name = "Table1"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox40.Name = "TextBox40"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.TextBox1, Me.TextBox35, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox61, Me.TextBox62, Me.TextBox7, Me.TextBox12, Me.TextBox13, Me.TextBox10, Me.TextBox16, Me.TextBox17, Me.txt_MoradaAlunoAtualizacao, Me.txt_TelefoneAlunoAtualizacao, Me.TextBox26, Me.TextBox28, Me.TextBox9, Me.TextBox14, Me.TextBox15, Me.TextBox18, Me.TextBox23, Me.TextBox29, Me.TextBox31, Me.TextBox34, Me.TextBox33, Me.TextBox19, Me.TextBox30, Me.TextBox60, Me.TextBox63, Me.TextBox65, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.txtNomeEscola, Me.TextBox91, Me.TextBox94, Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox99, Me.TextBox100, Me.TextBox123, Me.TextBox131, Me.txtMoradaEscola, Me.txtIDRelatorio, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.Panel4, Me.Shape6, Me.Panel5, Me.Shape7, Me.txtFrequentou, Me.SubReportAutorizacaoSaidaDaEscola, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.txt_Impressao, Me.TextBox22, Me.Table1, Me.TextBox32, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox24, Me.TextBox40})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupToWhitePage, Me.groupFooterSection3, Me.groupFooterSection2, Me.groupHeaderSection8, Me.groupHeaderSection2})
        ' The fields AE017AR's designer binds to the controls of the same names.
        Me.TextBox91.Value = "= Fields.NomeAluno"
        Me.TextBox94.Value = "= Fields.NumBI"
        Me.TextBox96.Value = "= Fields.DataValidade"
        Me.TextBox97.Value = "= Fields.DataNascimento"
        Me.TextBox98.Value = "= Fields.NISS"
        Me.TextBox99.Value = "= Fields.NIF"
        Me.TextBox100.Value = "= Fields.Naturalidade"
        Me.TextBox36.Value = "= Fields.Instrumento"
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        LayoutSimples.Colunas(Me.Table1, {"Disciplina", "Grau"}, celulas:={Me.TextBox30, Me.TextBox33})
        Me.txtIDRelatorio.Value = "= Fields.Id"
        ' The parents, address, phones, e-mail, guardian, process number, years, comment and
        ' observations, which AE017AR's designer binds to controls this report does not declare.
        LayoutSimples.Campos(Me.detail, {"NomePai", "NomeMae", "ResidenciaAluno", "CodigoPostal4", "CodigoPostal3", "LocalidadeAluno", "TelefoneAluno", "Email", "NomeEE", "Parentesco",
                                         "MoradaEE", "TelefoneEE", "NumProcesso", "AnoSeguinte", "AnoLectivoSeguinte", "Comentario", "TituloObservacoes", "Observacoes"})
        ' The schools and the offer of a change of school, for AE017AR's school-change section
        ' (groupHeaderSection3), which its designer hides while MudarDeEscola is False: a box each, hidden so.
        LayoutSimples.Campos(Me.detail, {"NomeEscola1", "NomeEscola2", "NomeEscola3", "NomeEscola4", "NomeEscola5", "OfertaEscola"}, mostraSe:="MudarDeEscola")
        Me.Name = "AE017"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
