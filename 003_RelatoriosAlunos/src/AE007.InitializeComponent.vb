' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class AE007
    Private Sub InitializeComponent()
        Me.SubDisciplinaFrequenciaFacultativa1 = New Relatorios.Alunos.SubEducacaoMoralReligiosa()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.shp_Sim = New Telerik.Reporting.Shape()
        Me.shp_Nao = New Telerik.Reporting.Shape()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txt_AlunoConcNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoDistNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoFregNat = New Telerik.Reporting.TextBox()
        Me.txt_AlunoResidencia = New Telerik.Reporting.TextBox()
        Me.txt_AlunoLocalidade = New Telerik.Reporting.TextBox()
        Me.txt_AlunoTelefone = New Telerik.Reporting.TextBox()
        Me.txt_AlunoTelemovel = New Telerik.Reporting.TextBox()
        Me.txt_AlunoEmail = New Telerik.Reporting.TextBox()
        Me.txt_EE_Residencia = New Telerik.Reporting.TextBox()
        Me.txt_EE_Nome = New Telerik.Reporting.TextBox()
        Me.txt_EE_Localidade = New Telerik.Reporting.TextBox()
        Me.txt_EE_Telefone = New Telerik.Reporting.TextBox()
        Me.txt_EE_Telemovel = New Telerik.Reporting.TextBox()
        Me.txt_EE_EMAIL = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.ds = New Telerik.Reporting.ObjectDataSource()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.tbAluno = New Telerik.Reporting.Table()
        Me.tbEE = New Telerik.Reporting.Table()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox111.Name = "TextBox111"
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.Table1.Name = "Table1"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox42.Name = "TextBox42"
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox10.Name = "TextBox10"
        Me.shp_Sim.Name = "shp_Sim"
        Me.shp_Nao.Name = "shp_Nao"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox24.Name = "TextBox24"
        Me.txt_AlunoConcNat.Name = "txt_AlunoConcNat"
        Me.txt_AlunoDistNat.Name = "txt_AlunoDistNat"
        Me.txt_AlunoFregNat.Name = "txt_AlunoFregNat"
        Me.txt_AlunoResidencia.Name = "txt_AlunoResidencia"
        Me.txt_AlunoLocalidade.Name = "txt_AlunoLocalidade"
        Me.txt_AlunoTelefone.Name = "txt_AlunoTelefone"
        Me.txt_AlunoTelemovel.Name = "txt_AlunoTelemovel"
        Me.txt_AlunoEmail.Name = "txt_AlunoEmail"
        Me.txt_EE_Residencia.Name = "txt_EE_Residencia"
        Me.txt_EE_Nome.Name = "txt_EE_Nome"
        Me.txt_EE_Localidade.Name = "txt_EE_Localidade"
        Me.txt_EE_Telefone.Name = "txt_EE_Telefone"
        Me.txt_EE_Telemovel.Name = "txt_EE_Telemovel"
        Me.txt_EE_EMAIL.Name = "txt_EE_EMAIL"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox74.Name = "TextBox74"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox113.Name = "TextBox113"
        Me.tbAluno.Name = "tbAluno"
        Me.tbEE.Name = "tbEE"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox36.Name = "TextBox36"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.Panel1.Name = "Panel1"
        Me.Shape2.Name = "Shape2"
        Me.Panel2.Name = "Panel2"
        Me.Shape3.Name = "Shape3"
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox43.Name = "TextBox43"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox111, Me.txt_Impressao, Me.Table1, Me.TextBox39, Me.TextBox40, Me.TextBox28, Me.TextBox42, Me.pbLogoCentral, Me.TextBox1, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox9, Me.TextBox10, Me.shp_Sim, Me.shp_Nao, Me.TextBox11, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox23, Me.TextBox24, Me.txt_AlunoConcNat, Me.txt_AlunoDistNat, Me.txt_AlunoFregNat, Me.txt_AlunoResidencia, Me.txt_AlunoLocalidade, Me.txt_AlunoTelefone, Me.txt_AlunoTelemovel, Me.txt_AlunoEmail, Me.txt_EE_Residencia, Me.txt_EE_Nome, Me.txt_EE_Localidade, Me.txt_EE_Telefone, Me.txt_EE_Telemovel, Me.txt_EE_EMAIL, Me.txtNomeEscola, Me.TextBox74, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.TextBox78, Me.TextBox26, Me.TextBox101, Me.TextBox85, Me.TextBox89, Me.TextBox94, Me.TextBox105, Me.TextBox109, Me.TextBox113, Me.tbAluno, Me.tbEE, Me.TextBox8, Me.TextBox41, Me.TextBox51, Me.TextBox67, Me.TextBox75, Me.TextBox103, Me.TextBox36, Me.Panel1, Me.Shape2, Me.Panel2, Me.Shape3, Me.TextBox38, Me.TextBox43})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.groupFooterSection1, Me.groupFooterSection2, Me.groupHeaderSection, Me.groupHeaderSection1, Me.groupHeaderSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4})
        Me.txt_AlunoConcNat.Value = "= Fields.ConcelhoNaturalidade"
        Me.txt_AlunoDistNat.Value = "= Fields.DistritoNaturalidade"
        Me.txt_AlunoFregNat.Value = "= Fields.FreguesiaNaturalidade"
        Me.txt_AlunoResidencia.Value = "= Fields.ResidenciaAluno"
        Me.txt_AlunoLocalidade.Value = "= Fields.LocalidadeAluno"
        Me.txt_AlunoTelefone.Value = "= Fields.TelefoneAluno"
        Me.txt_AlunoTelemovel.Value = "= Fields.TelemovelAluno"
        Me.txt_AlunoEmail.Value = "= Fields.EmailAluno"
        Me.txt_EE_Residencia.Value = "= Fields.ResidenciaEE"
        Me.txt_EE_Nome.Value = "= Fields.NomeEE"
        Me.txt_EE_Localidade.Value = "= Fields.LocalidadeEE"
        Me.txt_EE_Telefone.Value = "= Fields.TelefoneEE"
        Me.txt_EE_Telemovel.Value = "= Fields.TelemovelEE"
        Me.txt_EE_EMAIL.Value = "= Fields.EmailEE"
        LayoutSimples.Colunas(Me.tbAluno, {"NumProcesso", "NomeAluno"})
        ' The subjects as EA007AR's designer binds them to the same controls.
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Disciplinas"))
        LayoutSimples.Colunas(Me.Table1, {"Disciplina", "Grau"}, celulas:={Me.TextBox10, Me.TextBox11})
        Me.TextBox9.Value = "= Fields.Instrumento"
        ' The second guardian's column and the guardian's NIF of EA007AR's tbEE; the rest in a box
        ' each (EA007AR's designer shows them in controls this report does not declare).
        LayoutSimples.Colunas(Me.tbEE, {"NomeEERM", "ResidenciaEERM", "LocalidadeEERM", "TelefoneEERM", "NIFEE"})
        LayoutSimples.Campos(Me.detail, {"Id", "Comentario", "AnoLectivoCorrente", "AnoLectivoSeguinte", "AnoAnterior", "TurmaAnterior",
                                         "MudarEscola1", "MudarEscola2", "MudarEscola3", "MudarEscola4", "MudarEscola5", "TituloObservacoes", "TextoRodape"})
        Me.Name = "AE007"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
