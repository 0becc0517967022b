' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos.EB012
Partial Class Relatorio
    Private Sub InitializeComponent()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox228 = New Telerik.Reporting.TextBox()
        Me.TextBox229 = New Telerik.Reporting.TextBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection7 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.groupHeaderPageExec = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection9 = New Telerik.Reporting.GroupFooterSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIdRelatorio = New Telerik.Reporting.TextBox()
        Me.TextBox231 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection10 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox220 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox223 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtCargoAdministrativo = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.grpIdentAlunoPortrait = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.grpIdentAlunoLandscape = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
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
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txt_Impressao = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.detail.Name = "detail"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.Panel1.Name = "Panel1"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox4.Name = "TextBox4"
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.Table1.Name = "Table1"
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox46.Name = "TextBox46"
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox217.Name = "TextBox217"
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.groupHeaderPageExec.Name = "groupHeaderPageExec"
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.Panel11.Name = "Panel11"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtIdRelatorio.Name = "txtIdRelatorio"
        Me.TextBox231.Name = "TextBox231"
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        Me.groupFooterSection10.Name = "groupFooterSection10"
        Me.Table3.Name = "Table3"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox139.Name = "TextBox139"
        Me.TextBox143.Name = "TextBox143"
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox146.Name = "TextBox146"
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox29.Name = "TextBox29"
        Me.txtCargoAdministrativo.Name = "txtCargoAdministrativo"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox28.Name = "TextBox28"
        Me.Table2.Name = "Table2"
        Me.Table4.Name = "Table4"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox38.Name = "TextBox38"
        Me.grpIdentAlunoPortrait.Name = "grpIdentAlunoPortrait"
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.grpIdentAlunoLandscape.Name = "grpIdentAlunoLandscape"
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.TextBox26.Name = "TextBox26"
        Me.PictureBox1.Name = "PictureBox1"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox20.Name = "TextBox20"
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
        Me.Panel2.Name = "Panel2"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox7.Name = "TextBox7"
        Me.SubReport1.Name = "SubReport1"
        Me.Panel3.Name = "Panel3"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox39.Name = "TextBox39"
        Me.Panel4.Name = "Panel4"
        Me.Panel5.Name = "Panel5"
        Me.TextBox51.Name = "TextBox51"
        Me.Panel6.Name = "Panel6"
        Me.TextBox53.Name = "TextBox53"
        Me.Panel7.Name = "Panel7"
        Me.TextBox55.Name = "TextBox55"
        Me.Panel8.Name = "Panel8"
        Me.TextBox57.Name = "TextBox57"
        Me.Panel9.Name = "Panel9"
        Me.TextBox32.Name = "TextBox32"
        Me.Panel10.Name = "Panel10"
        Me.TextBox59.Name = "TextBox59"
        Me.Panel12.Name = "Panel12"
        Me.TextBox61.Name = "TextBox61"
        Me.Panel13.Name = "Panel13"
        Me.TextBox62.Name = "TextBox62"
        Me.txt_Impressao.Name = "txt_Impressao"
        Me.TextBox111.Name = "TextBox111"
        'Table1: one row per Avaliacao, cells and fields as the EB012__ version of this report lays them out
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Avaliacoes"))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup1"})
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox48)
        Me.TextBox48.Value = "=Fields.AnoEscolaridade"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup2"})
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox50)
        Me.TextBox50.Value = "=Fields.AnoLectivo"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup3"})
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox52)
        Me.TextBox52.Value = "=Fields.EstabelecimentoEnsino"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup4"})
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox54)
        Me.TextBox54.Value = "=Fields.ProfessorFrequencia"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup5"})
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox56)
        Me.TextBox56.Value = "=Fields.FaltasDadas"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup6"})
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox58)
        Me.TextBox58.Value = "=Fields.ResultadoFinal"
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5R)))
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "tableGroup7"})
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox60)
        Me.TextBox60.Value = "=Fields.DirectorEscola"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table1.RowGroups.Add(detailTableGroup1)
        'the student's identification, fields of Formula.Aluno
        Me.TextBox9.Value = "= Fields.Aluno.NumProcesso"
        Me.TextBox13.Value = "= Fields.Aluno.NomeAluno"
        Me.TextBox14.Value = "= Fields.Aluno.Naturalidade"
        Me.TextBox15.Value = "= Fields.Aluno.NomePai"
        Me.TextBox25.Value = "= Fields.Aluno.NomeMae"
        Me.TextBox20.Value = "= Fields.Aluno.DataNascimento"
        Me.TextBox22.Value = "= Fields.Aluno.Freguesia"
        Me.TextBox17.Value = "= Fields.Aluno.Concelho"
        Me.TextBox18.Value = "= Fields.Aluno.TipoDocID"
        Me.TextBox19.Value = "= Fields.Aluno.NumDocID"
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.Aluno.FotografiaAluno"))
        'Table3: one row per AvaliacaoAnual, the subject then each year's marks and absences, in the
        'cells the EB012__ version of this report gives its Table3 (its years 5 to 8 are this
        'Formula's years 1 to 4); a cell that no file declares here is created.
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.AvaliacoesAnuais"))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4R)))
        Dim celulas = {Me.TextBox124, Me.TextBox126, Me.TextBox127, Me.TextBox128, Me.TextBox129, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox135, Me.TextBox136, Me.TextBox137, Me.TextBox138, Me.TextBox139, Me.TextBox153, Nothing, Me.TextBox141, Me.TextBox142, Me.TextBox143, Me.TextBox144, Nothing, Me.TextBox133, Me.TextBox134, Me.TextBox146, Me.TextBox147, Me.TextBox148, Me.TextBox149, Me.TextBox150, Me.TextBox151, Me.TextBox152}
        Dim campos = {"Disciplina"}.Concat(Enumerable.Range(1, 4).SelectMany(Function(ano) {"PrimeiroPeriodo", "SegundoPeriodo", "TerceiroPeriodo", "CE", "CI", "FT", "FI"}.Select(Function(c) c & ano))).ToArray()
        'over each year's columns, its school year, year and class, in the boxes and panels the
        'EB012__ version heads its years with
        Dim paineis = {Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6}
        Dim cabecalhos = {({Me.TextBox34, Me.TextBox35, Me.TextBox36}), ({Nothing, Me.TextBox113, Me.TextBox110}), ({Me.TextBox86, Nothing, Nothing}), ({Me.TextBox119, Me.TextBox122, Me.TextBox118})}
        Me.Table3.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Table3Disciplina", .ReportItem = Me.TextBox154})
        For ano = 1 To 4
            Me.Table3.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Table3" & paineis(ano - 1).Name, .ReportItem = paineis(ano - 1)})
            For c = 0 To 2
                If cabecalhos(ano - 1)(c) Is Nothing Then Continue For
                cabecalhos(ano - 1)(c).Value = "=Fields." & {"AnoEscolar", "Ano", "Turma"}(c) & ano
                paineis(ano - 1).Items.Add(cabecalhos(ano - 1)(c))
            Next
        Next
        For i = 0 To campos.Length - 1
            Dim caixa = If(celulas(i), New Telerik.Reporting.TextBox With {.Name = "Table3" & campos(i)})
            caixa.Value = "=Fields." & campos(i)
            Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8R)))
            If i > 0 Then Me.Table3.ColumnGroups((i + 6) \ 7).ChildGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Table3" & campos(i)})
            Me.Table3.Body.SetCellContent(0, i, caixa)
        Next
        Dim detailTableGroup3 As New Telerik.Reporting.TableGroup() With {.Name = "detailTableGroup3"}
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table3.RowGroups.Add(detailTableGroup3)
        'the yearly absence totals, in the boxes the EB012__ version gives them (its unnumbered
        'fields are year 1)
        Me.TextBox6.Value = "= Fields.TotalFaltas1"
        Me.TextBox3.Value = "= Fields.TotalFaltas2"
        Me.TextBox5.Value = "= Fields.TotalFaltas3"
        Me.TextBox1.Value = "= Fields.TotalFaltas4"
        Me.TextBox223.Value = "= Fields.Injustificadas1"
        Me.TextBox221.Value = "= Fields.Injustificadas2"
        Me.TextBox222.Value = "= Fields.Injustificadas3"
        Me.TextBox220.Value = "= Fields.Injustificadas4"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.Shape2, Me.pbLogoCentral, Me.txtNomeEscola, Me.Panel1, Me.TextBox2, Me.TextBox4, Me.Table1, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox228, Me.TextBox229, Me.TextBox217, Me.Panel11, Me.txtMoradaEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, Me.txtIdRelatorio, Me.TextBox231, Me.Table3, Me.TextBox30, Me.TextBox177, Me.TextBox31, Me.TextBox155, Me.TextBox164, Me.TextBox168, Me.TextBox172, Me.TextBox176, Me.TextBox165, Me.TextBox175, Me.TextBox170, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox114, Me.TextBox121, Me.TextBox123, Me.TextBox162, Me.TextBox163, Me.TextBox167, Me.TextBox169, Me.TextBox171, Me.TextBox173, Me.TextBox174, Me.TextBox6, Me.TextBox220, Me.TextBox5, Me.TextBox3, Me.TextBox1, Me.TextBox223, Me.TextBox221, Me.TextBox222, Me.TextBox29, Me.txtCargoAdministrativo, Me.TextBox27, Me.TextBox28, Me.Table2, Me.Table4, Me.TextBox33, Me.TextBox38, Me.TextBox26, Me.PictureBox1, Me.TextBox25, Me.TextBox24, Me.TextBox22, Me.TextBox23, Me.TextBox20, Me.TextBox21, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox15, Me.TextBox14, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.Panel2, Me.TextBox8, Me.TextBox9, Me.TextBox7, Me.SubReport1, Me.TextBox37, Me.TextBox39, Me.TextBox51, Me.TextBox53, Me.Panel7, Me.TextBox55, Me.Panel8, Me.TextBox57, Me.Panel9, Me.TextBox32, Me.Panel10, Me.TextBox59, Me.Panel12, Me.TextBox61, Me.Panel13, Me.TextBox62, Me.txt_Impressao, Me.TextBox111})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail, Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection8, Me.groupFooterSection8, Me.pageHeaderSection1, Me.groupHeaderPageExec, Me.groupFooterSection9, Me.pageFooterSection1, Me.groupHeaderSection9, Me.groupFooterSection10, Me.grpIdentAlunoPortrait, Me.groupFooterSection3, Me.grpIdentAlunoLandscape, Me.groupFooterSection4})
        Me.Name = "Relatorio"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
