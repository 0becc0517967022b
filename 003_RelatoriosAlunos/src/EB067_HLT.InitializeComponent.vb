' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EB067_HLT
    Private Sub InitializeComponent()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox4 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox6 = New Telerik.Reporting.HtmlTextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox7 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox8 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox9 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox10 = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox11 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtTituloDiretorTurma = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox2.Name = "TextBox2"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.Shape1.Name = "Shape1"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox19.Name = "TextBox19"
        Me.Panel1.Name = "Panel1"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.Table1.Name = "Table1"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox26.Name = "TextBox26"
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox3.Name = "HtmlTextBox3"
        Me.HtmlTextBox4.Name = "HtmlTextBox4"
        Me.HtmlTextBox5.Name = "HtmlTextBox5"
        Me.HtmlTextBox6.Name = "HtmlTextBox6"
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.Table3.Name = "Table3"
        Me.TextBox11.Name = "TextBox11"
        Me.HtmlTextBox7.Name = "HtmlTextBox7"
        Me.HtmlTextBox8.Name = "HtmlTextBox8"
        Me.HtmlTextBox9.Name = "HtmlTextBox9"
        Me.HtmlTextBox10.Name = "HtmlTextBox10"
        Me.HtmlTextBox11.Name = "HtmlTextBox11"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox52.Name = "TextBox52"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.Table2.Name = "Table2"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox29.Name = "TextBox29"
        Me.txtTituloDiretorTurma.Name = "txtTituloDiretorTurma"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox53.Name = "TextBox53"
        ' The sections as SetToReport shows them: the week with Saturday (Table1) in the detail,
        ' the week without it (Table3) in groupFooterSection1; the subjects' teachers (Table2) at the end.
        Coluna(Me.Table1, Me.TextBox7, "Horas", Me.TextBox30, Me.TextBox9, "Horas")
        Coluna(Me.Table1, Me.TextBox12, "2ª FEIRA", Me.TextBox35, Me.HtmlTextBox1, "Disciplina_2feira")
        Coluna(Me.Table1, Me.TextBox16, "3ª FEIRA", Me.TextBox36, Me.HtmlTextBox2, "Disciplina_3feira")
        Coluna(Me.Table1, Me.TextBox20, "4ª FEIRA", Me.TextBox37, Me.HtmlTextBox3, "Disciplina_4feira")
        Coluna(Me.Table1, Me.TextBox22, "5ª FEIRA", Me.TextBox38, Me.HtmlTextBox4, "Disciplina_5feira")
        Coluna(Me.Table1, Me.TextBox24, "6ª FEIRA", Me.TextBox39, Me.HtmlTextBox5, "Disciplina_6feira")
        Coluna(Me.Table1, Me.TextBox26, "Sábado", Me.TextBox40, Me.HtmlTextBox6, "Disciplina_sabado")
        Coluna(Me.Table3, Me.TextBox41, "Horas", Me.TextBox42, Me.TextBox11, "Horas")
        Coluna(Me.Table3, Me.TextBox44, "2ª FEIRA", Me.TextBox43, Me.HtmlTextBox7, "Disciplina_2feira")
        Coluna(Me.Table3, Me.TextBox46, "3ª FEIRA", Me.TextBox45, Me.HtmlTextBox8, "Disciplina_3feira")
        Coluna(Me.Table3, Me.TextBox48, "4ª FEIRA", Me.TextBox47, Me.HtmlTextBox9, "Disciplina_4feira")
        Coluna(Me.Table3, Me.TextBox50, "5ª FEIRA", Me.TextBox49, Me.HtmlTextBox10, "Disciplina_5feira")
        Coluna(Me.Table3, Me.TextBox52, "6ª FEIRA", Me.TextBox51, Me.HtmlTextBox11, "Disciplina_6feira")
        Coluna(Me.Table2, Me.TextBox31, "Disciplina", Me.TextBox5, Me.TextBox32, "Disciplina")
        Coluna(Me.Table2, Me.TextBox33, "Professor", Me.TextBox6, Me.TextBox34, "Professor")
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Horario"))
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ProfessoresDisciplinas"))
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoCentral, Me.pbLogoDireita, Me.Shape1, Me.txtNomeEscola, Me.TextBox164, Me.TextBox53, Me.Panel1, Me.TextBox3, Me.TextBox4, Me.TextBox8, Me.TextBox10, Me.TextBox13, Me.TextBox15, Me.TextBox17, Me.TextBox19})
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2})
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.TextBox14, Me.TextBox18, Me.TextBox21, Me.TextBox23, Me.TextBox25, Me.TextBox27})
        Me.groupFooterSection1.Items.Add(Me.Table3)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox29, Me.txtTituloDiretorTurma})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtIDRelatorio})
        Me.Groups.Add(New Telerik.Reporting.Group With {.Name = "group", .GroupHeader = Me.groupHeaderSection, .GroupFooter = Me.groupFooterSection})
        Me.Groups.Add(New Telerik.Reporting.Group With {.Name = "group1", .GroupHeader = Me.groupHeaderSection1, .GroupFooter = Me.groupFooterSection1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.pageFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.ReportHeaderSection1, Me.groupHeaderSection1, Me.groupFooterSection1, Me.ReportFooterSection1})
        Me.Name = "EB067_HLT"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ' Adds a column to the table's one body row: the cell shows the row field, under its header
    ' and sub-header.
    Private Shared Sub Coluna(tabela As Telerik.Reporting.Table, cabecalho As Telerik.Reporting.TextBox, titulo As String, subCabecalho As Telerik.Reporting.TextBox, celula As Telerik.Reporting.TextItemBase, campo As String)
        If tabela.Body.Rows.Count = 0 Then tabela.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.7R)))
        tabela.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.7R)))
        tabela.Body.SetCellContent(0, tabela.Body.Columns.Count - 1, celula)
        celula.Value = "= Fields." & campo
        cabecalho.Value = titulo
        Dim grupo As New Telerik.Reporting.TableGroup With {.Name = campo, .ReportItem = cabecalho}
        grupo.ChildGroups.Add(New Telerik.Reporting.TableGroup With {.ReportItem = subCabecalho})
        tabela.ColumnGroups.Add(grupo)
        tabela.Items.AddRange(New Telerik.Reporting.ReportItemBase() {celula, cabecalho, subCabecalho})
    End Sub
End Class
End Namespace
