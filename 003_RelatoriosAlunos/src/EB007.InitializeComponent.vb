' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EB007
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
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
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.tbAluno = New Telerik.Reporting.Table()
        Me.tbEE = New Telerik.Reporting.Table()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.txtData = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.chkMudarEscola_Nao = New Telerik.Reporting.CheckBox()
        Me.chkMudarEscola_Sim = New Telerik.Reporting.CheckBox()
        Me.subReportDisciplinaFacultativa = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection()
        Me.subAutorizacaoSaidaEscola = New Telerik.Reporting.SubReport()
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection7 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.subBoletimVacinas = New Telerik.Reporting.SubReport()
        Me.GroupOutrosDados = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox18.Name = "TextBox18"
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
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox113.Name = "TextBox113"
        Me.tbAluno.Name = "tbAluno"
        Me.tbEE.Name = "tbEE"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox67.Name = "TextBox67"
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
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.Shape4.Name = "Shape4"
        Me.Shape6.Name = "Shape6"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox42.Name = "TextBox42"
        Me.txtData.Name = "txtData"
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.chkMudarEscola_Nao.Name = "chkMudarEscola_Nao"
        Me.chkMudarEscola_Sim.Name = "chkMudarEscola_Sim"
        Me.subReportDisciplinaFacultativa.Name = "subReportDisciplinaFacultativa"
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        Me.groupFooterSection6.Name = "groupFooterSection6"
        Me.subAutorizacaoSaidaEscola.Name = "subAutorizacaoSaidaEscola"
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.subBoletimVacinas.Name = "subBoletimVacinas"
        Me.GroupOutrosDados.Name = "GroupOutrosDados"
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox11, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox23, Me.TextBox24, Me.TextBox74, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtMoradaEscola, Me.TextBox78, Me.TextBox26, Me.TextBox101, Me.TextBox85, Me.TextBox89, Me.TextBox109, Me.TextBox113, Me.tbAluno, Me.tbEE, Me.TextBox8, Me.TextBox41, Me.TextBox51, Me.TextBox67, Me.TextBox103, Me.TextBox36, Me.Panel1, Me.Shape2, Me.Panel2, Me.Shape3, Me.TextBox52, Me.TextBox71, Me.TextBox54, Me.TextBox65, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.pbLogoCentral, Me.Shape4, Me.Shape6, Me.txtNomeEscola, Me.TextBox10, Me.TextBox42, Me.txtData, Me.txt_Impressao, Me.chkMudarEscola_Nao, Me.chkMudarEscola_Sim, Me.subReportDisciplinaFacultativa, Me.subAutorizacaoSaidaEscola, Me.subBoletimVacinas, Me.HtmlTextBox4})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.groupFooterSection1, Me.groupFooterSection2, Me.groupHeaderSection, Me.groupHeaderSection1, Me.groupHeaderSection2, Me.groupHeaderSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection8, Me.groupFooterSection8, Me.GroupOutrosDados, Me.groupHeaderSection9, Me.groupFooterSection3})
        Me.Name = "EB007"
        'the form's title, student, school years, class and level, comment, school change, sibling,
        'observations and footer text, each in a box of the detail
        Dim campos = {"Titulo", "NomeAluno", "NumProcesso", "AnoLectivoCorrente", "AnoLectivoSeguinte", "AnoAnterior", "TurmaAnterior", "AnoFrequenta", "NivelFrequenta", "NRSIGO", "Comentario", "MudarEscola1", "MudarEscola2",
                      "MudarEscola3", "MudarEscola4", "MudarEscola5", "NomeIrmao", "EscolaIrmao", "AnoEscolaridadeIrmao", "IdadeIrmao", "TituloObservacoes", "Observacoes", "TituloTextoRodape", "TextoRodape", "Id"}
        Dim caixas = {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox7, Me.TextBox11, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox23, Me.TextBox24, Me.TextBox26, Me.TextBox36,
                      Me.TextBox41, Me.TextBox51, Me.TextBox52, Me.TextBox54, Me.TextBox55, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox59, Me.TextBox60, Me.TextBox65, Me.TextBox67}
        For i = 0 To campos.Length - 1
            caixas(i).Value = "= Fields." & campos(i)
        Next
        'tbAluno and tbEE: the student's and the guardian's data in the cells the layout names, then the
        'updated data under the column group (group6, group19) that SetFormula hides with SuprimeAtualizacaoDados
        For Each tabela In {Tuple.Create(Me.tbAluno, "group6", {"ResidenciaAluno", "LocalidadeAluno", "TelefoneAluno", "TelemovelAluno", "EmailAluno", "DistritoNaturalidade", "ConcelhoNaturalidade", "FreguesiaNaturalidade"},
                                         {Me.txt_AlunoResidencia, Me.txt_AlunoLocalidade, Me.txt_AlunoTelefone, Me.txt_AlunoTelemovel, Me.txt_AlunoEmail, Me.txt_AlunoDistNat, Me.txt_AlunoConcNat, Me.txt_AlunoFregNat},
                                         {"ResidenciaAlunoNovo", "LocalidadeAlunoNovo", "ContactoTelefonicoAlunoNovo", "EmailAlunoNovo", "DistritoNaturalidadeNovo", "ConcelhoNaturalidadeNovo", "FreguesiaNaturalidadeNovo"}),
                            Tuple.Create(Me.tbEE, "group19", {"NomeEE", "ResidenciaEE", "LocalidadeEE", "TelefoneEE", "TelemovelEE", "EmailEE", "NIFEE"},
                                         {Me.txt_EE_Nome, Me.txt_EE_Residencia, Me.txt_EE_Localidade, Me.txt_EE_Telefone, Me.txt_EE_Telemovel, Me.txt_EE_EMAIL, Nothing},
                                         {"NomeEENovo", "ResidenciaEENovo", "LocalidadeEENovo", "ContactoTelefonicoEENovo", "EmailEENovo", "NIFEENovo"})}
            LayoutSimples.Colunas(tabela.Item1, tabela.Item3, celulas:=tabela.Item4)
            Dim atualizacao As New Telerik.Reporting.TableGroup With {.Name = tabela.Item2}
            LayoutSimples.Colunas(tabela.Item1, tabela.Item5)
            For Each grupo In tabela.Item1.ColumnGroups.Skip(tabela.Item3.Length).ToList()
                tabela.Item1.ColumnGroups.Remove(grupo)
                atualizacao.ChildGroups.Add(grupo)
            Next
            tabela.Item1.ColumnGroups.Add(atualizacao)
        Next
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
