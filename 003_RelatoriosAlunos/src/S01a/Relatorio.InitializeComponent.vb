' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos.S01a
Partial Class Relatorio
    Private Sub InitializeComponent()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtDeclaracaoGaia = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox34.Name = "TextBox34"
        Me.Table2.Name = "Table2"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox17.Name = "TextBox17"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtDeclaracaoGaia.Name = "txtDeclaracaoGaia"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.Panel1.Name = "Panel1"
        Me.Panel2.Name = "Panel2"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox48.Name = "TextBox48"
        Me.Panel4.Name = "Panel4"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox37.Name = "TextBox37"
        Me.Panel10.Name = "Panel10"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox25.Name = "TextBox25"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.Panel6.Name = "Panel6"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox32.Name = "TextBox32"
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.Panel5.Name = "Panel5"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox30.Name = "TextBox30"
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.Panel3.Name = "Panel3"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox29.Name = "TextBox29"
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.Panel9.Name = "Panel9"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox47.Name = "TextBox47"
        Me.Table1.Name = "Table1"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox16.Name = "TextBox16"
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        Me.Panel8.Name = "Panel8"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox44.Name = "TextBox44"
        Me.Panel7.Name = "Panel7"
        Me.TextBox35.Name = "TextBox35"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34, Me.Table2, Me.TextBox42, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.TextBox71, Me.TextBox57, Me.TextBox58, Me.TextBox70, Me.TextBox69, Me.TextBox59, Me.TextBox60, Me.TextBox61, Me.TextBox17, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral, Me.Shape1, Me.Shape2, Me.txtNomeEscola, Me.txtDeclaracaoGaia, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtImpresso, Me.txtTelfEscola, Me.txtIDRelatorio, Me.Panel1, Me.Panel2, Me.TextBox4, Me.TextBox2, Me.TextBox3, Me.TextBox48, Me.Panel4, Me.TextBox40, Me.TextBox38, Me.TextBox39, Me.TextBox37, Me.Panel10, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.Panel6, Me.TextBox33, Me.TextBox32, Me.Panel5, Me.TextBox31, Me.TextBox30, Me.Panel3, Me.TextBox26, Me.TextBox28, Me.TextBox27, Me.TextBox29, Me.Panel9, Me.TextBox46, Me.TextBox47, Me.Table1, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox56, Me.TextBox1, Me.TextBox41, Me.TextBox45, Me.TextBox50, Me.TextBox52, Me.Panel8, Me.TextBox43, Me.TextBox44, Me.Panel7, Me.TextBox35})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1, Me.ReportHeaderSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.PageHeaderSection1})
        Me.Name = "Relatorio"
        'the certificate's school, student, course, final average, aptitude test, legal basis, register and
        'signatory, each in a box of the detail
        Dim campos = {"NomeEscola", "ConcelhoEscola", "NomeAluno", "NProcesso", "DocumentoAluno", "DataNascimento", "Naturalidade", "Freguesia", "Concelho", "NomePai", "NomeMae", "NomeCurso", "Ciclo",
                      "Concluiu_Frequenta", "AnoConclusao", "MediaFinal", "NomePat", "NotaPat", "DescricaoPat", "DecretoLei", "LivroTermosNum", "LivroTermosFolha", "DataDiploma", "CargoServicosAdmin", "ChefeSAe"}
        Dim caixas = {Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26,
                      Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox37, Me.TextBox38, Me.TextBox39}
        For i = 0 To campos.Length - 1
            caixas(i).Value = "= Fields." & campos(i)
        Next
        'the marks, one row per ListaDados item: Table1 without the component column, Table2 with it, as
        'ComColunaComponente says
        Dim esconde = Function(valor As String)
                          Dim regra As New Telerik.Reporting.Drawing.FormattingRule()
                          regra.Filters.Add(New Telerik.Reporting.Filter("= Fields.ComColunaComponente", Telerik.Reporting.FilterOperator.Equal, valor))
                          regra.Style.Visible = False
                          Return regra
                      End Function
        Dim notas = {"Disciplina", "Nota10Ano", "Nota11Ano", "Nota12Ano", "NotaExame", "NotaFinal"}
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        LayoutSimples.Colunas(Me.Table1, notas, celulas:={Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16})
        Me.Table1.ConditionalFormatting.Add(esconde("True"))
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        LayoutSimples.Colunas(Me.Table2, {"Componente"}.Concat(notas), celulas:={Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68})
        Me.Table2.ConditionalFormatting.Add(esconde("False"))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
