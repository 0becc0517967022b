Partial Class EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos
    Inherits Telerik.Reporting.Report

    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents txtEFA As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents txtCurso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoInicio As Telerik.Reporting.TextBox
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoFim As Telerik.Reporting.TextBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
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
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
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
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox36 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox

    ' Plainest layout: creates and places the controls that InitializeComponentPart3 does not, then calls it for Table1's groups and the page header.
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
        Dim tableGroup21 As New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup28 As New Telerik.Reporting.TableGroup()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.txtEFA = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtAnoInicio = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtAnoFim = New Telerik.Reporting.TextBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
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
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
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
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox7.Name = "TextBox7"
        Me.txtEFA.Name = "txtEFA"
        Me.TextBox11.Name = "TextBox11"
        Me.txtCurso.Name = "txtCurso"
        Me.TextBox1.Name = "TextBox1"
        Me.txtAnoInicio.Name = "txtAnoInicio"
        Me.TextBox3.Name = "TextBox3"
        Me.txtAnoFim.Name = "txtAnoFim"
        Me.txtTurma.Name = "txtTurma"
        Me.TextBox2.Name = "TextBox2"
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
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc5.Name = "txtDisc5"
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
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc10.Name = "txtDisc10"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox98.Name = "TextBox98"
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox39.Name = "TextBox39"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox117.Name = "TextBox117"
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
        Me.TextBox23.Value = "TF"
        Me.TextBox34.Value = "%HF"
        Me.TextBox102.Value = "HP"
        Me.TextBox14.Value = "HF"
        Me.TextBox21.Value = "TF"
        Me.TextBox80.Value = "%HF"
        Me.TextBox4.Value = "HP"
        Me.TextBox31.Value = "HF"
        Me.TextBox40.Value = "TF"
        Me.TextBox45.Value = "%HF"
        Me.TextBox29.Value = "HP"
        Me.TextBox19.Value = "HF"
        Me.TextBox33.Value = "TF"
        Me.TextBox50.Value = "%HF"
        Me.TextBox16.Value = "HP"
        Me.TextBox24.Value = "HF"
        Me.TextBox42.Value = "TF"
        Me.TextBox83.Value = "%HF"
        Me.TextBox92.Value = "HP"
        Me.TextBox60.Value = "HF"
        Me.TextBox122.Value = "TF"
        Me.TextBox76.Value = "%HF"
        Me.TextBox69.Value = "HP"
        Me.TextBox61.Value = "HF"
        Me.TextBox82.Value = "TF"
        Me.TextBox87.Value = "%HF"
        Me.TextBox72.Value = "HP"
        Me.TextBox62.Value = "HF"
        Me.TextBox91.Value = "TF"
        Me.TextBox99.Value = "%HF"
        Me.TextBox75.Value = "HP"
        Me.TextBox63.Value = "HF"
        Me.TextBox105.Value = "TF"
        Me.TextBox108.Value = "%HF"
        Me.TextBox78.Value = "HP"
        Me.TextBox64.Value = "HF"
        Me.TextBox111.Value = "TF"
        Me.TextBox114.Value = "%HF"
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
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox20)
        InitializeComponentPart3()
        Me.TextBox43.Value = "= Fields.HFrequentadas_6"
        Me.TextBox44.Value = "= Fields.HFaltas_6"
        Me.TextBox79.Value = "= Fields.TFaltas_6"
        Me.TextBox84.Value = "= Fields.PFaltas_6"
        Me.TextBox46.Value = "= Fields.HFrequentadas_7"
        Me.TextBox49.Value = "= Fields.HFaltas_7"
        Me.TextBox88.Value = "= Fields.TFaltas_7"
        Me.TextBox93.Value = "= Fields.PFaltas_7"
        Me.TextBox51.Value = "= Fields.HFrequentadas_8"
        Me.TextBox53.Value = "= Fields.HFaltas_8"
        Me.TextBox103.Value = "= Fields.TFaltas_8"
        Me.TextBox106.Value = "= Fields.PFaltas_8"
        Me.TextBox54.Value = "= Fields.HFrequentadas_9"
        Me.TextBox56.Value = "= Fields.HFaltas_9"
        Me.TextBox109.Value = "= Fields.TFaltas_9"
        Me.TextBox112.Value = "= Fields.PFaltas_9"
        Me.TextBox57.Value = "= Fields.HFrequentadas_10"
        Me.TextBox58.Value = "= Fields.HFaltas_10"
        Me.TextBox115.Value = "= Fields.TFaltas_10"
        Me.TextBox118.Value = "= Fields.PFaltas_10"
        Me.TextBox71.Value = "= Fields.NumeroProcesso"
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
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox84)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox49)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox88)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox93)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox51)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox103)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox54)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox56)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox109)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox112)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox57)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox58)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox115)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox118)
        tableGroup1.ReportItem = Me.TextBox67
        Me.Table2.ColumnGroups.Add(tableGroup1)
        tableGroup2.ReportItem = Me.TextBox68
        Me.Table2.ColumnGroups.Add(tableGroup2)
        tableGroup3.ReportItem = Me.txtDisc6
        tableGroup4.ReportItem = Me.TextBox92
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup5.ReportItem = Me.TextBox60
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup6.ReportItem = Me.TextBox122
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup7.ReportItem = Me.TextBox76
        tableGroup3.ChildGroups.Add(tableGroup7)
        Me.Table2.ColumnGroups.Add(tableGroup3)
        tableGroup8.ReportItem = Me.txtDisc7
        tableGroup9.ReportItem = Me.TextBox69
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup10.ReportItem = Me.TextBox61
        tableGroup8.ChildGroups.Add(tableGroup10)
        tableGroup11.ReportItem = Me.TextBox82
        tableGroup8.ChildGroups.Add(tableGroup11)
        tableGroup12.ReportItem = Me.TextBox87
        tableGroup8.ChildGroups.Add(tableGroup12)
        Me.Table2.ColumnGroups.Add(tableGroup8)
        tableGroup13.ReportItem = Me.txtDisc8
        tableGroup14.ReportItem = Me.TextBox72
        tableGroup13.ChildGroups.Add(tableGroup14)
        tableGroup15.ReportItem = Me.TextBox62
        tableGroup13.ChildGroups.Add(tableGroup15)
        tableGroup16.ReportItem = Me.TextBox91
        tableGroup13.ChildGroups.Add(tableGroup16)
        tableGroup17.ReportItem = Me.TextBox99
        tableGroup13.ChildGroups.Add(tableGroup17)
        Me.Table2.ColumnGroups.Add(tableGroup13)
        tableGroup18.ReportItem = Me.txtDisc9
        tableGroup19.ReportItem = Me.TextBox75
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup20.ReportItem = Me.TextBox63
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup21.ReportItem = Me.TextBox105
        tableGroup18.ChildGroups.Add(tableGroup21)
        tableGroup22.ReportItem = Me.TextBox108
        tableGroup18.ChildGroups.Add(tableGroup22)
        Me.Table2.ColumnGroups.Add(tableGroup18)
        tableGroup23.ReportItem = Me.txtDisc10
        tableGroup24.ReportItem = Me.TextBox78
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup25.ReportItem = Me.TextBox64
        tableGroup23.ChildGroups.Add(tableGroup25)
        tableGroup26.ReportItem = Me.TextBox111
        tableGroup23.ChildGroups.Add(tableGroup26)
        tableGroup27.ReportItem = Me.TextBox114
        tableGroup23.ChildGroups.Add(tableGroup27)
        Me.Table2.ColumnGroups.Add(tableGroup23)
        detailTableGroup28.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table2.RowGroups.Add(detailTableGroup28)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox71, Me.TextBox39, Me.TextBox43, Me.TextBox44, Me.TextBox79, Me.TextBox84, Me.TextBox46, Me.TextBox49, Me.TextBox88, Me.TextBox93, Me.TextBox51, Me.TextBox53, Me.TextBox103, Me.TextBox106, Me.TextBox54, Me.TextBox56, Me.TextBox109, Me.TextBox112, Me.TextBox57, Me.TextBox58, Me.TextBox115, Me.TextBox118, Me.TextBox67, Me.TextBox68, Me.txtDisc6, Me.TextBox92, Me.TextBox60, Me.TextBox122, Me.TextBox76, Me.txtDisc7, Me.TextBox69, Me.TextBox61, Me.TextBox82, Me.TextBox87, Me.txtDisc8, Me.TextBox72, Me.TextBox62, Me.TextBox91, Me.TextBox99, Me.txtDisc9, Me.TextBox75, Me.TextBox63, Me.TextBox105, Me.TextBox108, Me.txtDisc10, Me.TextBox78, Me.TextBox64, Me.TextBox111, Me.TextBox114})
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox59, Me.TextBox70, Me.TextBox117, Me.TextBox121, Me.TextBox65, Me.TextBox66, Me.TextBox95})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Dim hideSecondTable As New Telerik.Reporting.Drawing.FormattingRule()
        hideSecondTable.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        hideSecondTable.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {hideSecondTable})
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.ObjectDataSource1.DataSource = GetType(EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.Source)
        Me.DataSource = Me.ObjectDataSource1
        Dim group As New Telerik.Reporting.Group()
        group.GroupHeader = Me.groupHeaderSection
        group.GroupFooter = Me.groupFooterSection
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
