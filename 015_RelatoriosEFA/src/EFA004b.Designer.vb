Partial Public Class EFA004b

    Inherits Telerik.Reporting.Report
    

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    Friend WithEvents detail As Telerik.Reporting.DetailSection

    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection

    Friend WithEvents Shape1 As Telerik.Reporting.Shape

    Friend WithEvents Shape2 As Telerik.Reporting.Shape

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox

    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox

    Private WithEvents txtEFA As Telerik.Reporting.TextBox

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection

    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    Friend WithEvents Table1 As Telerik.Reporting.Table

    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox35 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox38 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox

    Friend WithEvents Table2 As Telerik.Reporting.Table

    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox51 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox56 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox57 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox

    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox

    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox

    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox

    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    ' Plainest layout: each declared control is created, named and placed; the table cells are bound to Formula through Source.DataSource.
    Private Sub InitializeComponent()
        Dim tableGroup1 As New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup21 As New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup39 As New Telerik.Reporting.TableGroup()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtEFA = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.txtAnoFim = New Telerik.Reporting.TextBox()
        Me.txtAnoInicio = New Telerik.Reporting.TextBox()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.txtDataDeXaY = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox7.Name = "TextBox7"
        Me.txtEFA.Name = "txtEFA"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.Table1.Name = "Table1"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox6.Name = "TextBox6"
        Me.txtDisc1.Name = "txtDisc1"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox31.Name = "TextBox31"
        Me.txtDisc2.Name = "txtDisc2"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox19.Name = "TextBox19"
        Me.txtDisc3.Name = "txtDisc3"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox24.Name = "TextBox24"
        Me.txtDisc4.Name = "txtDisc4"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox29.Name = "TextBox29"
        Me.txtDisc5.Name = "txtDisc5"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox48.Name = "TextBox48"
        Me.Table2.Name = "Table2"
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox70.Name = "TextBox70"
        Me.txtDisc6.Name = "txtDisc6"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox73.Name = "TextBox73"
        Me.txtDisc7.Name = "txtDisc7"
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox76.Name = "TextBox76"
        Me.txtDisc8.Name = "txtDisc8"
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox79.Name = "TextBox79"
        Me.txtDisc9.Name = "txtDisc9"
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox82.Name = "TextBox82"
        Me.txtDisc10.Name = "txtDisc10"
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox98.Name = "TextBox98"
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.txtTurma.Name = "txtTurma"
        Me.txtAnoFim.Name = "txtAnoFim"
        Me.txtAnoInicio.Name = "txtAnoInicio"
        Me.txtCurso.Name = "txtCurso"
        Me.txtDataDeXaY.Name = "txtDataDeXaY"
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox41.Name = "TextBox41"
        Me.txtEFA.Value = "Cursos de Educação e Formação de Adultos"
        Me.TextBox1.Value = "Início"
        Me.TextBox3.Value = "Fim"
        Me.TextBox11.Value = "Curso"
        Me.TextBox2.Value = "Turma"
        Me.TextBox12.Value = "Nº "
        Me.TextBox13.Value = "NOME"
        Me.TextBox67.Value = "Nº "
        Me.TextBox68.Value = "NOME"
        Me.TextBox98.Value = "Impresso em:"
        Me.TextBox96.Value = "= Now()"
        Me.TextBox97.Value = "= Now()"
        Me.TextBox9.Value = "HP"
        Me.TextBox6.Value = "HF"
        Me.TextBox10.Value = "= VerificaValorAZero(Fields.HFrequentadas_1)"
        Me.TextBox15.Value = "= VerificaValorAZero(Fields.HFaltas_1)"
        Me.TextBox4.Value = "HP"
        Me.TextBox31.Value = "HF"
        Me.TextBox17.Value = "= VerificaValorAZero(Fields.HFrequentadas_2)"
        Me.TextBox20.Value = "= VerificaValorAZero(Fields.HFaltas_2)"
        Me.TextBox14.Value = "HP"
        Me.TextBox19.Value = "HF"
        Me.TextBox22.Value = "= VerificaValorAZero(Fields.HFrequentadas_3)"
        Me.TextBox25.Value = "= VerificaValorAZero(Fields.HFaltas_3)"
        Me.TextBox16.Value = "HP"
        Me.TextBox24.Value = "HF"
        Me.TextBox27.Value = "= VerificaValorAZero(Fields.HFrequentadas_4)"
        Me.TextBox30.Value = "= VerificaValorAZero(Fields.HFaltas_4)"
        Me.TextBox18.Value = "HP"
        Me.TextBox29.Value = "HF"
        Me.TextBox32.Value = "= VerificaValorAZero(Fields.HFrequentadas_5)"
        Me.TextBox35.Value = "= VerificaValorAZero(Fields.HFaltas_5)"
        Me.TextBox28.Value = "HP"
        Me.TextBox38.Value = "HF"
        Me.TextBox52.Value = "= FormataValor(Fields.Total_HFrequentadas)"
        Me.TextBox55.Value = "= FormataValor(Fields.Total_HFaltas)"
        Me.TextBox5.Value = "= Fields.NumProcesso"
        Me.TextBox8.Value = "= Fields.NomeAluno"
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox8)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox10)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox27)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox35)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox52)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox55)
        tableGroup1.ReportItem = Me.TextBox12
        Me.Table1.ColumnGroups.Add(tableGroup1)
        tableGroup2.ReportItem = Me.TextBox13
        Me.Table1.ColumnGroups.Add(tableGroup2)
        tableGroup3.ReportItem = Me.txtDisc1
        tableGroup4.ReportItem = Me.TextBox9
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup5.ReportItem = Me.TextBox6
        tableGroup3.ChildGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        tableGroup6.ReportItem = Me.txtDisc2
        tableGroup7.ReportItem = Me.TextBox4
        tableGroup6.ChildGroups.Add(tableGroup7)
        tableGroup8.ReportItem = Me.TextBox31
        tableGroup6.ChildGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup6)
        tableGroup9.ReportItem = Me.txtDisc3
        tableGroup10.ReportItem = Me.TextBox14
        tableGroup9.ChildGroups.Add(tableGroup10)
        tableGroup11.ReportItem = Me.TextBox19
        tableGroup9.ChildGroups.Add(tableGroup11)
        Me.Table1.ColumnGroups.Add(tableGroup9)
        tableGroup12.ReportItem = Me.txtDisc4
        tableGroup13.ReportItem = Me.TextBox16
        tableGroup12.ChildGroups.Add(tableGroup13)
        tableGroup14.ReportItem = Me.TextBox24
        tableGroup12.ChildGroups.Add(tableGroup14)
        Me.Table1.ColumnGroups.Add(tableGroup12)
        tableGroup15.ReportItem = Me.txtDisc5
        tableGroup16.ReportItem = Me.TextBox18
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup17.ReportItem = Me.TextBox29
        tableGroup15.ChildGroups.Add(tableGroup17)
        Me.Table1.ColumnGroups.Add(tableGroup15)
        tableGroup18.ReportItem = Me.TextBox48
        tableGroup19.ReportItem = Me.TextBox28
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup20.ReportItem = Me.TextBox38
        tableGroup18.ChildGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        detailTableGroup21.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table1.RowGroups.Add(detailTableGroup21)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.TextBox8, Me.TextBox10, Me.TextBox15, Me.TextBox17, Me.TextBox20, Me.TextBox22, Me.TextBox25, Me.TextBox27, Me.TextBox30, Me.TextBox32, Me.TextBox35, Me.TextBox52, Me.TextBox55, Me.TextBox12, Me.TextBox13, Me.txtDisc1, Me.TextBox9, Me.TextBox6, Me.txtDisc2, Me.TextBox4, Me.TextBox31, Me.txtDisc3, Me.TextBox14, Me.TextBox19, Me.txtDisc4, Me.TextBox16, Me.TextBox24, Me.txtDisc5, Me.TextBox18, Me.TextBox29, Me.TextBox48, Me.TextBox28, Me.TextBox38})
        Me.TextBox69.Value = "HP"
        Me.TextBox70.Value = "HF"
        Me.TextBox43.Value = "= VerificaValorAZero(Fields.HFrequentadas_6)"
        Me.TextBox44.Value = "= VerificaValorAZero(Fields.HFaltas_6)"
        Me.TextBox72.Value = "HP"
        Me.TextBox73.Value = "HF"
        Me.TextBox46.Value = "= VerificaValorAZero(Fields.HFrequentadas_7)"
        Me.TextBox49.Value = "= VerificaValorAZero(Fields.HFaltas_7)"
        Me.TextBox75.Value = "HP"
        Me.TextBox76.Value = "HF"
        Me.TextBox51.Value = "= VerificaValorAZero(Fields.HFrequentadas_8)"
        Me.TextBox53.Value = "= VerificaValorAZero(Fields.HFaltas_8)"
        Me.TextBox78.Value = "HP"
        Me.TextBox79.Value = "HF"
        Me.TextBox54.Value = "= VerificaValorAZero(Fields.HFrequentadas_9)"
        Me.TextBox56.Value = "= VerificaValorAZero(Fields.HFaltas_9)"
        Me.TextBox81.Value = "HP"
        Me.TextBox82.Value = "HF"
        Me.TextBox57.Value = "= VerificaValorAZero(Fields.HFrequentadas_10)"
        Me.TextBox58.Value = "= VerificaValorAZero(Fields.HFaltas_10)"
        Me.TextBox71.Value = "= Fields.NumProcesso"
        Me.TextBox39.Value = "= Fields.NomeAluno"
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.DataSource"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox39)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox43)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox44)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox58)
        tableGroup22.ReportItem = Me.TextBox67
        Me.Table2.ColumnGroups.Add(tableGroup22)
        tableGroup23.ReportItem = Me.TextBox68
        Me.Table2.ColumnGroups.Add(tableGroup23)
        tableGroup24.ReportItem = Me.txtDisc6
        tableGroup25.ReportItem = Me.TextBox69
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup26.ReportItem = Me.TextBox70
        tableGroup24.ChildGroups.Add(tableGroup26)
        Me.Table2.ColumnGroups.Add(tableGroup24)
        tableGroup27.ReportItem = Me.txtDisc7
        tableGroup28.ReportItem = Me.TextBox72
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup29.ReportItem = Me.TextBox73
        tableGroup27.ChildGroups.Add(tableGroup29)
        Me.Table2.ColumnGroups.Add(tableGroup27)
        tableGroup30.ReportItem = Me.txtDisc8
        tableGroup31.ReportItem = Me.TextBox75
        tableGroup30.ChildGroups.Add(tableGroup31)
        tableGroup32.ReportItem = Me.TextBox76
        tableGroup30.ChildGroups.Add(tableGroup32)
        Me.Table2.ColumnGroups.Add(tableGroup30)
        tableGroup33.ReportItem = Me.txtDisc9
        tableGroup34.ReportItem = Me.TextBox78
        tableGroup33.ChildGroups.Add(tableGroup34)
        tableGroup35.ReportItem = Me.TextBox79
        tableGroup33.ChildGroups.Add(tableGroup35)
        Me.Table2.ColumnGroups.Add(tableGroup33)
        tableGroup36.ReportItem = Me.txtDisc10
        tableGroup37.ReportItem = Me.TextBox81
        tableGroup36.ChildGroups.Add(tableGroup37)
        tableGroup38.ReportItem = Me.TextBox82
        tableGroup36.ChildGroups.Add(tableGroup38)
        Me.Table2.ColumnGroups.Add(tableGroup36)
        detailTableGroup39.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table2.RowGroups.Add(detailTableGroup39)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox71, Me.TextBox39, Me.TextBox43, Me.TextBox44, Me.TextBox46, Me.TextBox49, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox56, Me.TextBox57, Me.TextBox58, Me.TextBox67, Me.TextBox68, Me.txtDisc6, Me.TextBox69, Me.TextBox70, Me.txtDisc7, Me.TextBox72, Me.TextBox73, Me.txtDisc8, Me.TextBox75, Me.TextBox76, Me.txtDisc9, Me.TextBox78, Me.TextBox79, Me.txtDisc10, Me.TextBox81, Me.TextBox82})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape1, Me.Shape2, Me.txtNomeEscola, Me.TextBox7, Me.txtEFA, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtDataDeXaY, Me.txtAnoFim, Me.TextBox3, Me.txtAnoInicio, Me.TextBox1, Me.txtCurso, Me.TextBox11, Me.TextBox2, Me.txtTurma})
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.8R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox65, Me.TextBox66, Me.TextBox93, Me.TextBox94, Me.TextBox95, Me.TextBox41})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Dim hideSecondTable As New Telerik.Reporting.Drawing.FormattingRule()
        hideSecondTable.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        hideSecondTable.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {hideSecondTable})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.ObjectDataSource1.DataSource = GetType(EFA004b.Source)
        Me.DataSource = Me.ObjectDataSource1
        Dim group As New Telerik.Reporting.Group()
        group.GroupHeader = Me.groupHeaderSection
        group.GroupFooter = Me.groupFooterSection
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EFA004b"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
