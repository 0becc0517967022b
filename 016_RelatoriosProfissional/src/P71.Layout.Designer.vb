Partial Class P71
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup68 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup69 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup72 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup74 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup75 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup80 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup81 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup83 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup84 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup86 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup87 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup89 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup90 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup91 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup92 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup93 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup95 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup96 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup99 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup100 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup102 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup103 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup104 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup105 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup106 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup107 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup108 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup109 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup110 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup112 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup113 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup114 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup115 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup116 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup117 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup118 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup119 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup120 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup122 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup123 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup124 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup125 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup126 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtMapaFaltas = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtFIFJ1 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ2 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ3 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ4 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ5 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ6 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ7 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ8 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ9 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ10 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ11 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ12 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ13 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ14 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox346 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.txtTempos1 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_1 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.txtFI1 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.txtTempos2 = New Telerik.Reporting.TextBox()
        Me.TextBox284 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_2 = New Telerik.Reporting.TextBox()
        Me.TextBox285 = New Telerik.Reporting.TextBox()
        Me.txtFI2 = New Telerik.Reporting.TextBox()
        Me.TextBox286 = New Telerik.Reporting.TextBox()
        Me.txtTempos3 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_3 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.txtFI3 = New Telerik.Reporting.TextBox()
        Me.TextBox290 = New Telerik.Reporting.TextBox()
        Me.txtTempos4 = New Telerik.Reporting.TextBox()
        Me.TextBox295 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_4 = New Telerik.Reporting.TextBox()
        Me.TextBox299 = New Telerik.Reporting.TextBox()
        Me.txtFI4 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.txtTempos5 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_5 = New Telerik.Reporting.TextBox()
        Me.TextBox303 = New Telerik.Reporting.TextBox()
        Me.txtFI5 = New Telerik.Reporting.TextBox()
        Me.TextBox308 = New Telerik.Reporting.TextBox()
        Me.txtTempos6 = New Telerik.Reporting.TextBox()
        Me.TextBox312 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_6 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.txtFI6 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.txtTempos7 = New Telerik.Reporting.TextBox()
        Me.TextBox316 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_7 = New Telerik.Reporting.TextBox()
        Me.TextBox321 = New Telerik.Reporting.TextBox()
        Me.txtFI7 = New Telerik.Reporting.TextBox()
        Me.TextBox325 = New Telerik.Reporting.TextBox()
        Me.txtTempos8 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_8 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.txtFI8 = New Telerik.Reporting.TextBox()
        Me.TextBox329 = New Telerik.Reporting.TextBox()
        Me.txtTempos9 = New Telerik.Reporting.TextBox()
        Me.TextBox334 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_9 = New Telerik.Reporting.TextBox()
        Me.TextBox338 = New Telerik.Reporting.TextBox()
        Me.txtFI9 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.txtTempos10 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_10 = New Telerik.Reporting.TextBox()
        Me.TextBox342 = New Telerik.Reporting.TextBox()
        Me.txtFI10 = New Telerik.Reporting.TextBox()
        Me.TextBox347 = New Telerik.Reporting.TextBox()
        Me.txtTempos11 = New Telerik.Reporting.TextBox()
        Me.TextBox351 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_11 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.txtFI11 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.txtTempos12 = New Telerik.Reporting.TextBox()
        Me.TextBox355 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_12 = New Telerik.Reporting.TextBox()
        Me.TextBox360 = New Telerik.Reporting.TextBox()
        Me.txtFI12 = New Telerik.Reporting.TextBox()
        Me.TextBox364 = New Telerik.Reporting.TextBox()
        Me.txtTempos13 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_13 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.txtFI13 = New Telerik.Reporting.TextBox()
        Me.TextBox368 = New Telerik.Reporting.TextBox()
        Me.txtTempos14 = New Telerik.Reporting.TextBox()
        Me.TextBox373 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_14 = New Telerik.Reporting.TextBox()
        Me.TextBox377 = New Telerik.Reporting.TextBox()
        Me.txtFI14 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.txtDisc11 = New Telerik.Reporting.TextBox()
        Me.txtDisc12 = New Telerik.Reporting.TextBox()
        Me.txtDisc13 = New Telerik.Reporting.TextBox()
        Me.txtDisc14 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.txtFIFJ15 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ16 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ17 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ18 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ19 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ20 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ21 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ22 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ23 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ24 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ25 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ26 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ27 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ28 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ29 = New Telerik.Reporting.TextBox()
        Me.txtFIFJ30 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox381 = New Telerik.Reporting.TextBox()
        Me.TextBox386 = New Telerik.Reporting.TextBox()
        Me.TextBox390 = New Telerik.Reporting.TextBox()
        Me.txtTempos15 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_15 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.txtFI15 = New Telerik.Reporting.TextBox()
        Me.TextBox394 = New Telerik.Reporting.TextBox()
        Me.txtTempos16 = New Telerik.Reporting.TextBox()
        Me.TextBox399 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_16 = New Telerik.Reporting.TextBox()
        Me.TextBox403 = New Telerik.Reporting.TextBox()
        Me.txtFI16 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.txtTempos17 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_17 = New Telerik.Reporting.TextBox()
        Me.TextBox407 = New Telerik.Reporting.TextBox()
        Me.txtFI17 = New Telerik.Reporting.TextBox()
        Me.TextBox412 = New Telerik.Reporting.TextBox()
        Me.txtTempos18 = New Telerik.Reporting.TextBox()
        Me.TextBox416 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_18 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.txtFI18 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.txtTempos19 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_19 = New Telerik.Reporting.TextBox()
        Me.TextBox425 = New Telerik.Reporting.TextBox()
        Me.txtFI19 = New Telerik.Reporting.TextBox()
        Me.TextBox429 = New Telerik.Reporting.TextBox()
        Me.txtTempos20 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_20 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.txtFI20 = New Telerik.Reporting.TextBox()
        Me.TextBox433 = New Telerik.Reporting.TextBox()
        Me.txtTempos21 = New Telerik.Reporting.TextBox()
        Me.TextBox438 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_21 = New Telerik.Reporting.TextBox()
        Me.TextBox442 = New Telerik.Reporting.TextBox()
        Me.txtFI21 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.txtTempos22 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_22 = New Telerik.Reporting.TextBox()
        Me.TextBox446 = New Telerik.Reporting.TextBox()
        Me.txtFI22 = New Telerik.Reporting.TextBox()
        Me.TextBox451 = New Telerik.Reporting.TextBox()
        Me.txtTempos23 = New Telerik.Reporting.TextBox()
        Me.TextBox455 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_23 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.txtFI23 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.txtTempos24 = New Telerik.Reporting.TextBox()
        Me.TextBox459 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_24 = New Telerik.Reporting.TextBox()
        Me.TextBox464 = New Telerik.Reporting.TextBox()
        Me.txtFI24 = New Telerik.Reporting.TextBox()
        Me.TextBox468 = New Telerik.Reporting.TextBox()
        Me.txtTempos25 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_25 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.txtFI25 = New Telerik.Reporting.TextBox()
        Me.TextBox472 = New Telerik.Reporting.TextBox()
        Me.txtTempos26 = New Telerik.Reporting.TextBox()
        Me.TextBox477 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_26 = New Telerik.Reporting.TextBox()
        Me.TextBox478 = New Telerik.Reporting.TextBox()
        Me.txtFI26 = New Telerik.Reporting.TextBox()
        Me.TextBox479 = New Telerik.Reporting.TextBox()
        Me.txtTempos27 = New Telerik.Reporting.TextBox()
        Me.TextBox480 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_27 = New Telerik.Reporting.TextBox()
        Me.TextBox481 = New Telerik.Reporting.TextBox()
        Me.txtFI27 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtTempos28 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_28 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtFI28 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.txtTempos29 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_29 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtFI29 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.txtTempos30 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtTituloFI_30 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.txtFI30 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.txtDisc17 = New Telerik.Reporting.TextBox()
        Me.txtDisc18 = New Telerik.Reporting.TextBox()
        Me.txtDisc19 = New Telerik.Reporting.TextBox()
        Me.txtDisc20 = New Telerik.Reporting.TextBox()
        Me.txtDisc21 = New Telerik.Reporting.TextBox()
        Me.txtDisc22 = New Telerik.Reporting.TextBox()
        Me.txtDisc23 = New Telerik.Reporting.TextBox()
        Me.txtDisc24 = New Telerik.Reporting.TextBox()
        Me.txtDisc25 = New Telerik.Reporting.TextBox()
        Me.txtDisc26 = New Telerik.Reporting.TextBox()
        Me.txtDisc27 = New Telerik.Reporting.TextBox()
        Me.txtDisc28 = New Telerik.Reporting.TextBox()
        Me.txtDisc29 = New Telerik.Reporting.TextBox()
        Me.txtDisc30 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox372 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox230 = New Telerik.Reporting.TextBox()
        Me.TextBox228 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox234 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox224 = New Telerik.Reporting.TextBox()
        Me.TextBox243 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox240 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox241 = New Telerik.Reporting.TextBox()
        Me.TextBox242 = New Telerik.Reporting.TextBox()
        Me.TextBox244 = New Telerik.Reporting.TextBox()
        Me.TextBox245 = New Telerik.Reporting.TextBox()
        Me.TextBox246 = New Telerik.Reporting.TextBox()
        Me.TextBox247 = New Telerik.Reporting.TextBox()
        Me.TextBox248 = New Telerik.Reporting.TextBox()
        Me.TextBox249 = New Telerik.Reporting.TextBox()
        Me.TextBox250 = New Telerik.Reporting.TextBox()
        Me.TextBox251 = New Telerik.Reporting.TextBox()
        Me.TextBox252 = New Telerik.Reporting.TextBox()
        Me.TextBox253 = New Telerik.Reporting.TextBox()
        Me.TextBox254 = New Telerik.Reporting.TextBox()
        Me.TextBox255 = New Telerik.Reporting.TextBox()
        Me.TextBox256 = New Telerik.Reporting.TextBox()
        Me.TextBox257 = New Telerik.Reporting.TextBox()
        Me.TextBox258 = New Telerik.Reporting.TextBox()
        Me.TextBox259 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox260 = New Telerik.Reporting.TextBox()
        Me.TextBox261 = New Telerik.Reporting.TextBox()
        Me.TextBox262 = New Telerik.Reporting.TextBox()
        Me.TextBox263 = New Telerik.Reporting.TextBox()
        Me.TextBox264 = New Telerik.Reporting.TextBox()
        Me.TextBox265 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox298 = New Telerik.Reporting.TextBox()
        Me.TextBox266 = New Telerik.Reporting.TextBox()
        Me.TextBox267 = New Telerik.Reporting.TextBox()
        Me.TextBox268 = New Telerik.Reporting.TextBox()
        Me.TextBox269 = New Telerik.Reporting.TextBox()
        Me.TextBox270 = New Telerik.Reporting.TextBox()
        Me.TextBox271 = New Telerik.Reporting.TextBox()
        Me.TextBox272 = New Telerik.Reporting.TextBox()
        Me.TextBox273 = New Telerik.Reporting.TextBox()
        Me.TextBox274 = New Telerik.Reporting.TextBox()
        Me.TextBox275 = New Telerik.Reporting.TextBox()
        Me.TextBox276 = New Telerik.Reporting.TextBox()
        Me.TextBox277 = New Telerik.Reporting.TextBox()
        Me.TextBox278 = New Telerik.Reporting.TextBox()
        Me.TextBox279 = New Telerik.Reporting.TextBox()
        Me.TextBox280 = New Telerik.Reporting.TextBox()
        Me.TextBox281 = New Telerik.Reporting.TextBox()
        Me.TextBox282 = New Telerik.Reporting.TextBox()
        Me.TextBox283 = New Telerik.Reporting.TextBox()
        Me.TextBox291 = New Telerik.Reporting.TextBox()
        Me.TextBox292 = New Telerik.Reporting.TextBox()
        Me.TextBox293 = New Telerik.Reporting.TextBox()
        Me.TextBox294 = New Telerik.Reporting.TextBox()
        Me.TextBox296 = New Telerik.Reporting.TextBox()
        Me.TextBox297 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox214 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox221 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox223 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox225 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox229 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox235 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox236 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox237 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox238 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox239 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox300 = New Telerik.Reporting.TextBox()
        Me.TextBox301 = New Telerik.Reporting.TextBox()
        Me.TextBox302 = New Telerik.Reporting.TextBox()
        Me.TextBox304 = New Telerik.Reporting.TextBox()
        Me.TextBox305 = New Telerik.Reporting.TextBox()
        Me.TextBox306 = New Telerik.Reporting.TextBox()
        Me.TextBox307 = New Telerik.Reporting.TextBox()
        Me.TextBox309 = New Telerik.Reporting.TextBox()
        Me.TextBox310 = New Telerik.Reporting.TextBox()
        Me.TextBox311 = New Telerik.Reporting.TextBox()
        Me.TextBox313 = New Telerik.Reporting.TextBox()
        Me.TextBox314 = New Telerik.Reporting.TextBox()
        Me.TextBox315 = New Telerik.Reporting.TextBox()
        Me.TextBox317 = New Telerik.Reporting.TextBox()
        Me.TextBox318 = New Telerik.Reporting.TextBox()
        Me.TextBox319 = New Telerik.Reporting.TextBox()
        Me.TextBox320 = New Telerik.Reporting.TextBox()
        Me.TextBox322 = New Telerik.Reporting.TextBox()
        Me.TextBox323 = New Telerik.Reporting.TextBox()
        Me.TextBox324 = New Telerik.Reporting.TextBox()
        Me.TextBox326 = New Telerik.Reporting.TextBox()
        Me.TextBox327 = New Telerik.Reporting.TextBox()
        Me.TextBox328 = New Telerik.Reporting.TextBox()
        Me.TextBox330 = New Telerik.Reporting.TextBox()
        Me.TextBox331 = New Telerik.Reporting.TextBox()
        Me.TextBox332 = New Telerik.Reporting.TextBox()
        Me.TextBox333 = New Telerik.Reporting.TextBox()
        Me.TextBox335 = New Telerik.Reporting.TextBox()
        Me.TextBox336 = New Telerik.Reporting.TextBox()
        Me.TextBox337 = New Telerik.Reporting.TextBox()
        Me.TextBox339 = New Telerik.Reporting.TextBox()
        Me.TextBox340 = New Telerik.Reporting.TextBox()
        Me.TextBox341 = New Telerik.Reporting.TextBox()
        Me.TextBox343 = New Telerik.Reporting.TextBox()
        Me.TextBox344 = New Telerik.Reporting.TextBox()
        Me.TextBox345 = New Telerik.Reporting.TextBox()
        Me.TextBox348 = New Telerik.Reporting.TextBox()
        Me.TextBox349 = New Telerik.Reporting.TextBox()
        Me.TextBox350 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.TextBox353 = New Telerik.Reporting.TextBox()
        Me.TextBox354 = New Telerik.Reporting.TextBox()
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.TextBox357 = New Telerik.Reporting.TextBox()
        Me.TextBox358 = New Telerik.Reporting.TextBox()
        Me.TextBox359 = New Telerik.Reporting.TextBox()
        Me.TextBox361 = New Telerik.Reporting.TextBox()
        Me.TextBox362 = New Telerik.Reporting.TextBox()
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.9R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(1.7R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.95R), Telerik.Reporting.Drawing.Unit.Cm(0.6R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.8R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.35R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'txtNomeCursoAnoInicioFim
        '
        Me.txtNomeCursoAnoInicioFim.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtNomeCursoAnoInicioFim.Name = "txtNomeCursoAnoInicioFim"
        Me.txtNomeCursoAnoInicioFim.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeCursoAnoInicioFim.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeCursoAnoInicioFim.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCursoAnoInicioFim.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCursoAnoInicioFim.Value = ""
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.05R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.13R))
        '
        'txtMapaFaltas
        '
        Me.txtMapaFaltas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.2R))
        Me.txtMapaFaltas.Name = "txtMapaFaltas"
        Me.txtMapaFaltas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.7R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtMapaFaltas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMapaFaltas.Style.Font.Bold = True
        Me.txtMapaFaltas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMapaFaltas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMapaFaltas.Value = ""
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.7R), Telerik.Reporting.Drawing.Unit.Cm(3.8R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.4R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.txtNomeEscola, Me.Shape1, Me.txtNomeCursoAnoInicioFim, Me.Shape2, Me.txtMapaFaltas, Me.txtAnoLetivo, Me.txtNomeTurma})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtFIFJ1
        '
        Me.txtFIFJ1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ1.Name = "txtFIFJ1"
        Me.txtFIFJ1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ1.Value = ""
        '
        'txtFIFJ2
        '
        Me.txtFIFJ2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ2.Name = "txtFIFJ2"
        Me.txtFIFJ2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ2.Value = ""
        '
        'txtFIFJ3
        '
        Me.txtFIFJ3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ3.Name = "txtFIFJ3"
        Me.txtFIFJ3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ3.Value = ""
        '
        'txtFIFJ4
        '
        Me.txtFIFJ4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ4.Name = "txtFIFJ4"
        Me.txtFIFJ4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ4.Value = ""
        '
        'txtFIFJ5
        '
        Me.txtFIFJ5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ5.Name = "txtFIFJ5"
        Me.txtFIFJ5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ5.Value = ""
        '
        'txtFIFJ6
        '
        Me.txtFIFJ6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ6.Name = "txtFIFJ6"
        Me.txtFIFJ6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ6.Value = ""
        '
        'txtFIFJ7
        '
        Me.txtFIFJ7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ7.Name = "txtFIFJ7"
        Me.txtFIFJ7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ7.Value = ""
        '
        'txtFIFJ8
        '
        Me.txtFIFJ8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ8.Name = "txtFIFJ8"
        Me.txtFIFJ8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ8.Value = ""
        '
        'txtFIFJ9
        '
        Me.txtFIFJ9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ9.Name = "txtFIFJ9"
        Me.txtFIFJ9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ9.Value = ""
        '
        'txtFIFJ10
        '
        Me.txtFIFJ10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ10.Name = "txtFIFJ10"
        Me.txtFIFJ10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ10.Value = ""
        '
        'txtFIFJ11
        '
        Me.txtFIFJ11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ11.Name = "txtFIFJ11"
        Me.txtFIFJ11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ11.Value = ""
        '
        'txtFIFJ12
        '
        Me.txtFIFJ12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ12.Name = "txtFIFJ12"
        Me.txtFIFJ12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ12.Value = ""
        '
        'txtFIFJ13
        '
        Me.txtFIFJ13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ13.Name = "txtFIFJ13"
        Me.txtFIFJ13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ13.Value = ""
        '
        'txtFIFJ14
        '
        Me.txtFIFJ14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.900000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ14.Name = "txtFIFJ14"
        Me.txtFIFJ14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ14.Value = ""
        '
        'TextBox346
        '
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.Font.Bold = True
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "N.º"
        '
        'TextBox7
        '
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.NumProcesso"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox29.Style.Font.Bold = True
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "Nome"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= Fields.Nome"
        '
        'txtTempos1
        '
        Me.txtTempos1.Name = "txtTempos1"
        Me.txtTempos1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos1.Style.Font.Bold = True
        Me.txtTempos1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos1.Value = ""
        '
        'TextBox70
        '
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = "=VerificaSeEZero(Fields.FJ_1)"
        '
        'txtTituloFI_1
        '
        Me.txtTituloFI_1.Name = "txtTituloFI_1"
        Me.txtTituloFI_1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_1.Style.Font.Bold = True
        Me.txtTituloFI_1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_1.Value = ""
        '
        'TextBox158
        '
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.Value = "=VerificaSeEZero(Fields.FI_1)"
        '
        'txtFI1
        '
        Me.txtFI1.Name = "txtFI1"
        Me.txtFI1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI1.Style.Font.Bold = True
        Me.txtFI1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI1.Value = ""
        '
        'TextBox209
        '
        Me.TextBox209.Name = "TextBox209"
        Me.TextBox209.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox209.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox209.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox209.Value = "=VerificaSeEZero(Fields.FT_1)"
        '
        'txtTempos2
        '
        Me.txtTempos2.Name = "txtTempos2"
        Me.txtTempos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos2.Style.Font.Bold = True
        Me.txtTempos2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos2.Value = ""
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "=VerificaSeEZero(Fields.FJ_2)"
        '
        'txtTituloFI_2
        '
        Me.txtTituloFI_2.Name = "txtTituloFI_2"
        Me.txtTituloFI_2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_2.Style.Font.Bold = True
        Me.txtTituloFI_2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_2.Value = ""
        '
        'TextBox285
        '
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "=VerificaSeEZero(Fields.FI_2)"
        '
        'txtFI2
        '
        Me.txtFI2.Name = "txtFI2"
        Me.txtFI2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI2.Style.Font.Bold = True
        Me.txtFI2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI2.Value = ""
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "=VerificaSeEZero(Fields.FT_2)"
        '
        'txtTempos3
        '
        Me.txtTempos3.Name = "txtTempos3"
        Me.txtTempos3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos3.Style.Font.Bold = True
        Me.txtTempos3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos3.Value = ""
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "=VerificaSeEZero(Fields.FJ_3)"
        '
        'txtTituloFI_3
        '
        Me.txtTituloFI_3.Name = "txtTituloFI_3"
        Me.txtTituloFI_3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_3.Style.Font.Bold = True
        Me.txtTituloFI_3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_3.Value = ""
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "=VerificaSeEZero(Fields.FI_3)"
        '
        'txtFI3
        '
        Me.txtFI3.Name = "txtFI3"
        Me.txtFI3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI3.Style.Font.Bold = True
        Me.txtFI3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI3.Value = ""
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "=VerificaSeEZero(Fields.FT_3)"
        '
        'txtTempos4
        '
        Me.txtTempos4.Name = "txtTempos4"
        Me.txtTempos4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos4.Style.Font.Bold = True
        Me.txtTempos4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos4.Value = ""
        '
        'TextBox295
        '
        Me.TextBox295.Name = "TextBox295"
        Me.TextBox295.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox295.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox295.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox295.Value = "=VerificaSeEZero(Fields.FJ_4)"
        '
        'txtTituloFI_4
        '
        Me.txtTituloFI_4.Name = "txtTituloFI_4"
        Me.txtTituloFI_4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_4.Style.Font.Bold = True
        Me.txtTituloFI_4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_4.Value = ""
        '
        'TextBox299
        '
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox299.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox299.Value = "=VerificaSeEZero(Fields.FI_4)"
        '
        'txtFI4
        '
        Me.txtFI4.Name = "txtFI4"
        Me.txtFI4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI4.Style.Font.Bold = True
        Me.txtFI4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI4.Value = ""
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "=VerificaSeEZero(Fields.FT_4)"
        '
        'txtTempos5
        '
        Me.txtTempos5.Name = "txtTempos5"
        Me.txtTempos5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos5.Style.Font.Bold = True
        Me.txtTempos5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos5.Value = ""
        '
        'TextBox130
        '
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "=VerificaSeEZero(Fields.FJ_5)"
        '
        'txtTituloFI_5
        '
        Me.txtTituloFI_5.Name = "txtTituloFI_5"
        Me.txtTituloFI_5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_5.Style.Font.Bold = True
        Me.txtTituloFI_5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_5.Value = ""
        '
        'TextBox303
        '
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox303.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox303.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox303.Value = "=VerificaSeEZero(Fields.FI_5)"
        '
        'txtFI5
        '
        Me.txtFI5.Name = "txtFI5"
        Me.txtFI5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI5.Style.Font.Bold = True
        Me.txtFI5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI5.Value = ""
        '
        'TextBox308
        '
        Me.TextBox308.Name = "TextBox308"
        Me.TextBox308.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox308.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox308.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox308.Value = "=VerificaSeEZero(Fields.FT_5)"
        '
        'txtTempos6
        '
        Me.txtTempos6.Name = "txtTempos6"
        Me.txtTempos6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos6.Style.Font.Bold = True
        Me.txtTempos6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos6.Value = ""
        '
        'TextBox312
        '
        Me.TextBox312.Name = "TextBox312"
        Me.TextBox312.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox312.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox312.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox312.Value = "=VerificaSeEZero(Fields.FJ_6)"
        '
        'txtTituloFI_6
        '
        Me.txtTituloFI_6.Name = "txtTituloFI_6"
        Me.txtTituloFI_6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_6.Style.Font.Bold = True
        Me.txtTituloFI_6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_6.Value = ""
        '
        'TextBox169
        '
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "=VerificaSeEZero(Fields.FI_6)"
        '
        'txtFI6
        '
        Me.txtFI6.Name = "txtFI6"
        Me.txtFI6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI6.Style.Font.Bold = True
        Me.txtFI6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI6.Value = ""
        '
        'TextBox131
        '
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "=VerificaSeEZero(Fields.FT_6)"
        '
        'txtTempos7
        '
        Me.txtTempos7.Name = "txtTempos7"
        Me.txtTempos7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos7.Style.Font.Bold = True
        Me.txtTempos7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos7.Value = ""
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "=VerificaSeEZero(Fields.FJ_7)"
        '
        'txtTituloFI_7
        '
        Me.txtTituloFI_7.Name = "txtTituloFI_7"
        Me.txtTituloFI_7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_7.Style.Font.Bold = True
        Me.txtTituloFI_7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_7.Value = ""
        '
        'TextBox321
        '
        Me.TextBox321.Name = "TextBox321"
        Me.TextBox321.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox321.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox321.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox321.Value = "=VerificaSeEZero(Fields.FI_7)"
        '
        'txtFI7
        '
        Me.txtFI7.Name = "txtFI7"
        Me.txtFI7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI7.Style.Font.Bold = True
        Me.txtFI7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI7.Value = ""
        '
        'TextBox325
        '
        Me.TextBox325.Name = "TextBox325"
        Me.TextBox325.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox325.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox325.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox325.Value = "=VerificaSeEZero(Fields.FT_7)"
        '
        'txtTempos8
        '
        Me.txtTempos8.Name = "txtTempos8"
        Me.txtTempos8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos8.Style.Font.Bold = True
        Me.txtTempos8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos8.Value = ""
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "=VerificaSeEZero(Fields.FJ_8)"
        '
        'txtTituloFI_8
        '
        Me.txtTituloFI_8.Name = "txtTituloFI_8"
        Me.txtTituloFI_8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_8.Style.Font.Bold = True
        Me.txtTituloFI_8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_8.Value = ""
        '
        'TextBox135
        '
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.Value = "=VerificaSeEZero(Fields.FI_8)"
        '
        'txtFI8
        '
        Me.txtFI8.Name = "txtFI8"
        Me.txtFI8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI8.Style.Font.Bold = True
        Me.txtFI8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI8.Value = ""
        '
        'TextBox329
        '
        Me.TextBox329.Name = "TextBox329"
        Me.TextBox329.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox329.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox329.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox329.Value = "=VerificaSeEZero(Fields.FT_8)"
        '
        'txtTempos9
        '
        Me.txtTempos9.Name = "txtTempos9"
        Me.txtTempos9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos9.Style.Font.Bold = True
        Me.txtTempos9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos9.Value = ""
        '
        'TextBox334
        '
        Me.TextBox334.Name = "TextBox334"
        Me.TextBox334.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox334.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox334.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox334.Value = "=VerificaSeEZero(Fields.FJ_9)"
        '
        'txtTituloFI_9
        '
        Me.txtTituloFI_9.Name = "txtTituloFI_9"
        Me.txtTituloFI_9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_9.Style.Font.Bold = True
        Me.txtTituloFI_9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_9.Value = ""
        '
        'TextBox338
        '
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "=VerificaSeEZero(Fields.FI_9)"
        '
        'txtFI9
        '
        Me.txtFI9.Name = "txtFI9"
        Me.txtFI9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI9.Style.Font.Bold = True
        Me.txtFI9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI9.Value = ""
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "=VerificaSeEZero(Fields.FT_9)"
        '
        'txtTempos10
        '
        Me.txtTempos10.Name = "txtTempos10"
        Me.txtTempos10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos10.Style.Font.Bold = True
        Me.txtTempos10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos10.Value = ""
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.Value = "=VerificaSeEZero(Fields.FJ_10)"
        '
        'txtTituloFI_10
        '
        Me.txtTituloFI_10.Name = "txtTituloFI_10"
        Me.txtTituloFI_10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_10.Style.Font.Bold = True
        Me.txtTituloFI_10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_10.Value = ""
        '
        'TextBox342
        '
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "=VerificaSeEZero(Fields.FI_10)"
        '
        'txtFI10
        '
        Me.txtFI10.Name = "txtFI10"
        Me.txtFI10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI10.Style.Font.Bold = True
        Me.txtFI10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI10.Value = ""
        '
        'TextBox347
        '
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "=VerificaSeEZero(Fields.FT_10)"
        '
        'txtTempos11
        '
        Me.txtTempos11.Name = "txtTempos11"
        Me.txtTempos11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos11.Style.Font.Bold = True
        Me.txtTempos11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos11.Value = ""
        '
        'TextBox351
        '
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "=VerificaSeEZero(Fields.FJ_11)"
        '
        'txtTituloFI_11
        '
        Me.txtTituloFI_11.Name = "txtTituloFI_11"
        Me.txtTituloFI_11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_11.Style.Font.Bold = True
        Me.txtTituloFI_11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_11.Value = ""
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "=VerificaSeEZero(Fields.FI_11)"
        '
        'txtFI11
        '
        Me.txtFI11.Name = "txtFI11"
        Me.txtFI11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI11.Style.Font.Bold = True
        Me.txtFI11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI11.Value = ""
        '
        'TextBox137
        '
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox137.Value = "=VerificaSeEZero(Fields.FT_11)"
        '
        'txtTempos12
        '
        Me.txtTempos12.Name = "txtTempos12"
        Me.txtTempos12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos12.Style.Font.Bold = True
        Me.txtTempos12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos12.Value = ""
        '
        'TextBox355
        '
        Me.TextBox355.Name = "TextBox355"
        Me.TextBox355.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox355.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox355.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox355.Value = "=VerificaSeEZero(Fields.FJ_12)"
        '
        'txtTituloFI_12
        '
        Me.txtTituloFI_12.Name = "txtTituloFI_12"
        Me.txtTituloFI_12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_12.Style.Font.Bold = True
        Me.txtTituloFI_12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_12.Value = ""
        '
        'TextBox360
        '
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "=VerificaSeEZero(Fields.FI_12)"
        '
        'txtFI12
        '
        Me.txtFI12.Name = "txtFI12"
        Me.txtFI12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI12.Style.Font.Bold = True
        Me.txtFI12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI12.Value = ""
        '
        'TextBox364
        '
        Me.TextBox364.Name = "TextBox364"
        Me.TextBox364.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox364.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox364.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox364.Value = "=VerificaSeEZero(Fields.FT_12)"
        '
        'txtTempos13
        '
        Me.txtTempos13.Name = "txtTempos13"
        Me.txtTempos13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos13.Style.Font.Bold = True
        Me.txtTempos13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos13.Value = ""
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "=VerificaSeEZero(Fields.FJ_13)"
        '
        'txtTituloFI_13
        '
        Me.txtTituloFI_13.Name = "txtTituloFI_13"
        Me.txtTituloFI_13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_13.Style.Font.Bold = True
        Me.txtTituloFI_13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_13.Value = ""
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "=VerificaSeEZero(Fields.FI_13)"
        '
        'txtFI13
        '
        Me.txtFI13.Name = "txtFI13"
        Me.txtFI13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI13.Style.Font.Bold = True
        Me.txtFI13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI13.Value = ""
        '
        'TextBox368
        '
        Me.TextBox368.Name = "TextBox368"
        Me.TextBox368.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox368.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox368.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox368.Value = "=VerificaSeEZero(Fields.FT_13)"
        '
        'txtTempos14
        '
        Me.txtTempos14.Name = "txtTempos14"
        Me.txtTempos14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos14.Style.Font.Bold = True
        Me.txtTempos14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos14.Value = ""
        '
        'TextBox373
        '
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "=VerificaSeEZero(Fields.FJ_14)"
        '
        'txtTituloFI_14
        '
        Me.txtTituloFI_14.Name = "txtTituloFI_14"
        Me.txtTituloFI_14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_14.Style.Font.Bold = True
        Me.txtTituloFI_14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_14.Value = ""
        '
        'TextBox377
        '
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "=VerificaSeEZero(Fields.FI_14)"
        '
        'txtFI14
        '
        Me.txtFI14.Name = "txtFI14"
        Me.txtFI14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI14.Style.Font.Bold = True
        Me.txtFI14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI14.Value = ""
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "=VerificaSeEZero(Fields.FT_14)"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox7)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox70)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox158)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox209)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox284)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox285)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox286)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox167)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox290)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox295)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox299)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox168)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox303)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox308)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox312)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox169)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox316)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox321)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox325)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox172)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox135)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox329)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox334)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox338)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox178)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox136)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox342)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox347)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox351)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox179)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox137)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox355)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox360)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox364)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox183)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox140)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox368)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox373)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox377)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox184)
        tableGroup1.Name = "group1"
        tableGroup1.ReportItem = Me.TextBox346
        Me.Table1.ColumnGroups.Add(tableGroup1)
        tableGroup2.Name = "group2"
        tableGroup2.ReportItem = Me.TextBox29
        Me.Table1.ColumnGroups.Add(tableGroup2)
        '
        'txtDisc1
        '
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc1.Style.Font.Bold = True
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1.Value = ""
        tableGroup4.Name = "group4"
        tableGroup4.ReportItem = Me.txtTempos1
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup5.Name = "group5"
        tableGroup5.ReportItem = Me.txtTituloFI_1
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup6.Name = "group6"
        tableGroup6.ReportItem = Me.txtFI1
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup3.Name = "group6p"
        tableGroup3.ReportItem = Me.txtDisc1
        Me.Table1.ColumnGroups.Add(tableGroup3)
        '
        'txtDisc2
        '
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc2.Style.Font.Bold = True
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2.Value = ""
        tableGroup8.Name = "group8"
        tableGroup8.ReportItem = Me.txtTempos2
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup9.Name = "group9"
        tableGroup9.ReportItem = Me.txtTituloFI_2
        tableGroup7.ChildGroups.Add(tableGroup9)
        tableGroup10.Name = "group10"
        tableGroup10.ReportItem = Me.txtFI2
        tableGroup7.ChildGroups.Add(tableGroup10)
        tableGroup7.Name = "group10p"
        tableGroup7.ReportItem = Me.txtDisc2
        Me.Table1.ColumnGroups.Add(tableGroup7)
        '
        'txtDisc3
        '
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc3.Style.Font.Bold = True
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3.Value = ""
        tableGroup12.Name = "group12"
        tableGroup12.ReportItem = Me.txtTempos3
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup13.Name = "group13"
        tableGroup13.ReportItem = Me.txtTituloFI_3
        tableGroup11.ChildGroups.Add(tableGroup13)
        tableGroup14.Name = "group14"
        tableGroup14.ReportItem = Me.txtFI3
        tableGroup11.ChildGroups.Add(tableGroup14)
        tableGroup11.Name = "group14p"
        tableGroup11.ReportItem = Me.txtDisc3
        Me.Table1.ColumnGroups.Add(tableGroup11)
        '
        'txtDisc4
        '
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc4.Style.Font.Bold = True
        Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4.Value = ""
        tableGroup16.Name = "group16"
        tableGroup16.ReportItem = Me.txtTempos4
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup17.Name = "group17"
        tableGroup17.ReportItem = Me.txtTituloFI_4
        tableGroup15.ChildGroups.Add(tableGroup17)
        tableGroup18.Name = "group18"
        tableGroup18.ReportItem = Me.txtFI4
        tableGroup15.ChildGroups.Add(tableGroup18)
        tableGroup15.Name = "group18p"
        tableGroup15.ReportItem = Me.txtDisc4
        Me.Table1.ColumnGroups.Add(tableGroup15)
        '
        'txtDisc5
        '
        Me.txtDisc5.Name = "txtDisc5"
        Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc5.Style.Font.Bold = True
        Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5.Value = ""
        tableGroup20.Name = "group20"
        tableGroup20.ReportItem = Me.txtTempos5
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup21.Name = "group21"
        tableGroup21.ReportItem = Me.txtTituloFI_5
        tableGroup19.ChildGroups.Add(tableGroup21)
        tableGroup22.Name = "group22"
        tableGroup22.ReportItem = Me.txtFI5
        tableGroup19.ChildGroups.Add(tableGroup22)
        tableGroup19.Name = "group22p"
        tableGroup19.ReportItem = Me.txtDisc5
        Me.Table1.ColumnGroups.Add(tableGroup19)
        '
        'txtDisc6
        '
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc6.Style.Font.Bold = True
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6.Value = ""
        tableGroup24.Name = "group24"
        tableGroup24.ReportItem = Me.txtTempos6
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup25.Name = "group25"
        tableGroup25.ReportItem = Me.txtTituloFI_6
        tableGroup23.ChildGroups.Add(tableGroup25)
        tableGroup26.Name = "group26"
        tableGroup26.ReportItem = Me.txtFI6
        tableGroup23.ChildGroups.Add(tableGroup26)
        tableGroup23.Name = "group26p"
        tableGroup23.ReportItem = Me.txtDisc6
        Me.Table1.ColumnGroups.Add(tableGroup23)
        '
        'txtDisc7
        '
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc7.Style.Font.Bold = True
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7.Value = ""
        tableGroup28.Name = "group28"
        tableGroup28.ReportItem = Me.txtTempos7
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup29.Name = "group29"
        tableGroup29.ReportItem = Me.txtTituloFI_7
        tableGroup27.ChildGroups.Add(tableGroup29)
        tableGroup30.Name = "group30"
        tableGroup30.ReportItem = Me.txtFI7
        tableGroup27.ChildGroups.Add(tableGroup30)
        tableGroup27.Name = "group30p"
        tableGroup27.ReportItem = Me.txtDisc7
        Me.Table1.ColumnGroups.Add(tableGroup27)
        '
        'txtDisc8
        '
        Me.txtDisc8.Name = "txtDisc8"
        Me.txtDisc8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc8.Style.Font.Bold = True
        Me.txtDisc8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc8.Value = ""
        tableGroup32.Name = "group32"
        tableGroup32.ReportItem = Me.txtTempos8
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup33.Name = "group33"
        tableGroup33.ReportItem = Me.txtTituloFI_8
        tableGroup31.ChildGroups.Add(tableGroup33)
        tableGroup34.Name = "group34"
        tableGroup34.ReportItem = Me.txtFI8
        tableGroup31.ChildGroups.Add(tableGroup34)
        tableGroup31.Name = "group34p"
        tableGroup31.ReportItem = Me.txtDisc8
        Me.Table1.ColumnGroups.Add(tableGroup31)
        '
        'txtDisc9
        '
        Me.txtDisc9.Name = "txtDisc9"
        Me.txtDisc9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc9.Style.Font.Bold = True
        Me.txtDisc9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc9.Value = ""
        tableGroup36.Name = "group36"
        tableGroup36.ReportItem = Me.txtTempos9
        tableGroup35.ChildGroups.Add(tableGroup36)
        tableGroup37.Name = "group37"
        tableGroup37.ReportItem = Me.txtTituloFI_9
        tableGroup35.ChildGroups.Add(tableGroup37)
        tableGroup38.Name = "group38"
        tableGroup38.ReportItem = Me.txtFI9
        tableGroup35.ChildGroups.Add(tableGroup38)
        tableGroup35.Name = "group38p"
        tableGroup35.ReportItem = Me.txtDisc9
        Me.Table1.ColumnGroups.Add(tableGroup35)
        '
        'txtDisc10
        '
        Me.txtDisc10.Name = "txtDisc10"
        Me.txtDisc10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc10.Style.Font.Bold = True
        Me.txtDisc10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc10.Value = ""
        tableGroup40.Name = "group40"
        tableGroup40.ReportItem = Me.txtTempos10
        tableGroup39.ChildGroups.Add(tableGroup40)
        tableGroup41.Name = "group41"
        tableGroup41.ReportItem = Me.txtTituloFI_10
        tableGroup39.ChildGroups.Add(tableGroup41)
        tableGroup42.Name = "group42"
        tableGroup42.ReportItem = Me.txtFI10
        tableGroup39.ChildGroups.Add(tableGroup42)
        tableGroup39.Name = "group42p"
        tableGroup39.ReportItem = Me.txtDisc10
        Me.Table1.ColumnGroups.Add(tableGroup39)
        '
        'txtDisc11
        '
        Me.txtDisc11.Name = "txtDisc11"
        Me.txtDisc11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc11.Style.Font.Bold = True
        Me.txtDisc11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc11.Value = ""
        tableGroup44.Name = "group44"
        tableGroup44.ReportItem = Me.txtTempos11
        tableGroup43.ChildGroups.Add(tableGroup44)
        tableGroup45.Name = "group45"
        tableGroup45.ReportItem = Me.txtTituloFI_11
        tableGroup43.ChildGroups.Add(tableGroup45)
        tableGroup46.Name = "group46"
        tableGroup46.ReportItem = Me.txtFI11
        tableGroup43.ChildGroups.Add(tableGroup46)
        tableGroup43.Name = "group46p"
        tableGroup43.ReportItem = Me.txtDisc11
        Me.Table1.ColumnGroups.Add(tableGroup43)
        '
        'txtDisc12
        '
        Me.txtDisc12.Name = "txtDisc12"
        Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc12.Style.Font.Bold = True
        Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12.Value = ""
        tableGroup48.Name = "group48"
        tableGroup48.ReportItem = Me.txtTempos12
        tableGroup47.ChildGroups.Add(tableGroup48)
        tableGroup49.Name = "group49"
        tableGroup49.ReportItem = Me.txtTituloFI_12
        tableGroup47.ChildGroups.Add(tableGroup49)
        tableGroup50.Name = "group50"
        tableGroup50.ReportItem = Me.txtFI12
        tableGroup47.ChildGroups.Add(tableGroup50)
        tableGroup47.Name = "group50p"
        tableGroup47.ReportItem = Me.txtDisc12
        Me.Table1.ColumnGroups.Add(tableGroup47)
        '
        'txtDisc13
        '
        Me.txtDisc13.Name = "txtDisc13"
        Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc13.Style.Font.Bold = True
        Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13.Value = ""
        tableGroup52.Name = "group52"
        tableGroup52.ReportItem = Me.txtTempos13
        tableGroup51.ChildGroups.Add(tableGroup52)
        tableGroup53.Name = "group53"
        tableGroup53.ReportItem = Me.txtTituloFI_13
        tableGroup51.ChildGroups.Add(tableGroup53)
        tableGroup54.Name = "group54"
        tableGroup54.ReportItem = Me.txtFI13
        tableGroup51.ChildGroups.Add(tableGroup54)
        tableGroup51.Name = "group54p"
        tableGroup51.ReportItem = Me.txtDisc13
        Me.Table1.ColumnGroups.Add(tableGroup51)
        '
        'txtDisc14
        '
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc14.Style.Font.Bold = True
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14.Value = ""
        tableGroup56.Name = "group56"
        tableGroup56.ReportItem = Me.txtTempos14
        tableGroup55.ChildGroups.Add(tableGroup56)
        tableGroup57.Name = "group57"
        tableGroup57.ReportItem = Me.txtTituloFI_14
        tableGroup55.ChildGroups.Add(tableGroup57)
        tableGroup58.Name = "group58"
        tableGroup58.ReportItem = Me.txtFI14
        tableGroup55.ChildGroups.Add(tableGroup58)
        tableGroup55.Name = "group58p"
        tableGroup55.ReportItem = Me.txtDisc14
        Me.Table1.ColumnGroups.Add(tableGroup55)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox346, Me.TextBox29, Me.txtTempos1, Me.txtTituloFI_1, Me.txtFI1, Me.txtTempos2, Me.txtTituloFI_2, Me.txtFI2, Me.txtTempos3, Me.txtTituloFI_3, Me.txtFI3, Me.txtTempos4, Me.txtTituloFI_4, Me.txtFI4, Me.txtTempos5, Me.txtTituloFI_5, Me.txtFI5, Me.txtTempos6, Me.txtTituloFI_6, Me.txtFI6, Me.txtTempos7, Me.txtTituloFI_7, Me.txtFI7, Me.txtTempos8, Me.txtTituloFI_8, Me.txtFI8, Me.txtTempos9, Me.txtTituloFI_9, Me.txtFI9, Me.txtTempos10, Me.txtTituloFI_10, Me.txtFI10, Me.txtTempos11, Me.txtTituloFI_11, Me.txtFI11, Me.txtTempos12, Me.txtTituloFI_12, Me.txtFI12, Me.txtTempos13, Me.txtTituloFI_13, Me.txtFI13, Me.txtTempos14, Me.txtTituloFI_14, Me.txtFI14, Me.txtDisc1, Me.txtDisc2, Me.txtDisc3, Me.txtDisc4, Me.txtDisc5, Me.txtDisc6, Me.txtDisc7, Me.txtDisc8, Me.txtDisc9, Me.txtDisc10, Me.txtDisc11, Me.txtDisc12, Me.txtDisc13, Me.txtDisc14, Me.TextBox7, Me.TextBox45, Me.TextBox70, Me.TextBox158, Me.TextBox209, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox167, Me.TextBox124, Me.TextBox290, Me.TextBox295, Me.TextBox299, Me.TextBox168, Me.TextBox130, Me.TextBox303, Me.TextBox308, Me.TextBox312, Me.TextBox169, Me.TextBox131, Me.TextBox316, Me.TextBox321, Me.TextBox325, Me.TextBox172, Me.TextBox135, Me.TextBox329, Me.TextBox334, Me.TextBox338, Me.TextBox178, Me.TextBox136, Me.TextBox342, Me.TextBox347, Me.TextBox351, Me.TextBox179, Me.TextBox137, Me.TextBox355, Me.TextBox360, Me.TextBox364, Me.TextBox183, Me.TextBox140, Me.TextBox368, Me.TextBox373, Me.TextBox377, Me.TextBox184})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup59.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup59.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup59)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(30.7R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFIFJ1, Me.txtFIFJ2, Me.txtFIFJ3, Me.txtFIFJ4, Me.txtFIFJ5, Me.txtFIFJ6, Me.txtFIFJ7, Me.txtFIFJ8, Me.txtFIFJ9, Me.txtFIFJ10, Me.txtFIFJ11, Me.txtFIFJ12, Me.txtFIFJ13, Me.txtFIFJ14})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(30.7R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Panel1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.detail.Name = "detail"
        '
        'txtFIFJ15
        '
        Me.txtFIFJ15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ15.Name = "txtFIFJ15"
        Me.txtFIFJ15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ15.Value = ""
        '
        'txtFIFJ16
        '
        Me.txtFIFJ16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ16.Name = "txtFIFJ16"
        Me.txtFIFJ16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ16.Value = ""
        '
        'txtFIFJ17
        '
        Me.txtFIFJ17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ17.Name = "txtFIFJ17"
        Me.txtFIFJ17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ17.Value = ""
        '
        'txtFIFJ18
        '
        Me.txtFIFJ18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ18.Name = "txtFIFJ18"
        Me.txtFIFJ18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ18.Value = ""
        '
        'txtFIFJ19
        '
        Me.txtFIFJ19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ19.Name = "txtFIFJ19"
        Me.txtFIFJ19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ19.Value = ""
        '
        'txtFIFJ20
        '
        Me.txtFIFJ20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ20.Name = "txtFIFJ20"
        Me.txtFIFJ20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ20.Value = ""
        '
        'txtFIFJ21
        '
        Me.txtFIFJ21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ21.Name = "txtFIFJ21"
        Me.txtFIFJ21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ21.Value = ""
        '
        'txtFIFJ22
        '
        Me.txtFIFJ22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ22.Name = "txtFIFJ22"
        Me.txtFIFJ22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ22.Value = ""
        '
        'txtFIFJ23
        '
        Me.txtFIFJ23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.9R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ23.Name = "txtFIFJ23"
        Me.txtFIFJ23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ23.Value = ""
        '
        'txtFIFJ24
        '
        Me.txtFIFJ24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ24.Name = "txtFIFJ24"
        Me.txtFIFJ24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ24.Value = ""
        '
        'txtFIFJ25
        '
        Me.txtFIFJ25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ25.Name = "txtFIFJ25"
        Me.txtFIFJ25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ25.Value = ""
        '
        'txtFIFJ26
        '
        Me.txtFIFJ26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.3R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ26.Name = "txtFIFJ26"
        Me.txtFIFJ26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ26.Value = ""
        '
        'txtFIFJ27
        '
        Me.txtFIFJ27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(27.1R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ27.Name = "txtFIFJ27"
        Me.txtFIFJ27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ27.Value = ""
        '
        'txtFIFJ28
        '
        Me.txtFIFJ28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(28.900000000000002R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ28.Name = "txtFIFJ28"
        Me.txtFIFJ28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ28.Value = ""
        '
        'txtFIFJ29
        '
        Me.txtFIFJ29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.7R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ29.Name = "txtFIFJ29"
        Me.txtFIFJ29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ29.Value = ""
        '
        'txtFIFJ30
        '
        Me.txtFIFJ30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(32.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFIFJ30.Name = "txtFIFJ30"
        Me.txtFIFJ30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtFIFJ30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFIFJ30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFIFJ30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFIFJ30.Value = ""
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox147.Style.Font.Bold = True
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "N.º"
        '
        'TextBox381
        '
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "= Fields.NumProcesso"
        '
        'TextBox386
        '
        Me.TextBox386.Name = "TextBox386"
        Me.TextBox386.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox386.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox386.Style.Font.Bold = True
        Me.TextBox386.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox386.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox386.Value = "Nome"
        '
        'TextBox390
        '
        Me.TextBox390.Name = "TextBox390"
        Me.TextBox390.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox390.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox390.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox390.Value = "= Fields.Nome"
        '
        'txtTempos15
        '
        Me.txtTempos15.Name = "txtTempos15"
        Me.txtTempos15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos15.Style.Font.Bold = True
        Me.txtTempos15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos15.Value = ""
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "=VerificaSeEZero(Fields.FJ_15)"
        '
        'txtTituloFI_15
        '
        Me.txtTituloFI_15.Name = "txtTituloFI_15"
        Me.txtTituloFI_15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_15.Style.Font.Bold = True
        Me.txtTituloFI_15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_15.Value = ""
        '
        'TextBox148
        '
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.Value = "=VerificaSeEZero(Fields.FI_15)"
        '
        'txtFI15
        '
        Me.txtFI15.Name = "txtFI15"
        Me.txtFI15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI15.Style.Font.Bold = True
        Me.txtFI15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI15.Value = ""
        '
        'TextBox394
        '
        Me.TextBox394.Name = "TextBox394"
        Me.TextBox394.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox394.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox394.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox394.Value = "=VerificaSeEZero(Fields.FT_15)"
        '
        'txtTempos16
        '
        Me.txtTempos16.Name = "txtTempos16"
        Me.txtTempos16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos16.Style.Font.Bold = True
        Me.txtTempos16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos16.Value = ""
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox399.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox399.Value = "=VerificaSeEZero(Fields.FJ_16)"
        '
        'txtTituloFI_16
        '
        Me.txtTituloFI_16.Name = "txtTituloFI_16"
        Me.txtTituloFI_16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_16.Style.Font.Bold = True
        Me.txtTituloFI_16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_16.Value = ""
        '
        'TextBox403
        '
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox403.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox403.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox403.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox403.Value = "=VerificaSeEZero(Fields.FI_16)"
        '
        'txtFI16
        '
        Me.txtFI16.Name = "txtFI16"
        Me.txtFI16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI16.Style.Font.Bold = True
        Me.txtFI16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI16.Value = ""
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "=VerificaSeEZero(Fields.FT_16)"
        '
        'txtTempos17
        '
        Me.txtTempos17.Name = "txtTempos17"
        Me.txtTempos17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos17.Style.Font.Bold = True
        Me.txtTempos17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos17.Value = ""
        '
        'TextBox149
        '
        Me.TextBox149.Name = "TextBox149"
        Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox149.Value = "=VerificaSeEZero(Fields.FJ_17)"
        '
        'txtTituloFI_17
        '
        Me.txtTituloFI_17.Name = "txtTituloFI_17"
        Me.txtTituloFI_17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_17.Style.Font.Bold = True
        Me.txtTituloFI_17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_17.Value = ""
        '
        'TextBox407
        '
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox407.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox407.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox407.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox407.Value = "=VerificaSeEZero(Fields.FI_17)"
        '
        'txtFI17
        '
        Me.txtFI17.Name = "txtFI17"
        Me.txtFI17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI17.Style.Font.Bold = True
        Me.txtFI17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI17.Value = ""
        '
        'TextBox412
        '
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox412.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox412.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox412.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox412.Value = "=VerificaSeEZero(Fields.FT_17)"
        '
        'txtTempos18
        '
        Me.txtTempos18.Name = "txtTempos18"
        Me.txtTempos18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos18.Style.Font.Bold = True
        Me.txtTempos18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos18.Value = ""
        '
        'TextBox416
        '
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox416.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox416.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox416.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox416.Value = "=VerificaSeEZero(Fields.FJ_18)"
        '
        'txtTituloFI_18
        '
        Me.txtTituloFI_18.Name = "txtTituloFI_18"
        Me.txtTituloFI_18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_18.Style.Font.Bold = True
        Me.txtTituloFI_18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_18.Value = ""
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "=VerificaSeEZero(Fields.FI_18)"
        '
        'txtFI18
        '
        Me.txtFI18.Name = "txtFI18"
        Me.txtFI18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI18.Style.Font.Bold = True
        Me.txtFI18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI18.Value = ""
        '
        'TextBox152
        '
        Me.TextBox152.Name = "TextBox152"
        Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox152.Value = "=VerificaSeEZero(Fields.FT_18)"
        '
        'txtTempos19
        '
        Me.txtTempos19.Name = "txtTempos19"
        Me.txtTempos19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos19.Style.Font.Bold = True
        Me.txtTempos19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos19.Value = ""
        '
        'TextBox420
        '
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox420.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox420.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox420.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox420.Value = "=VerificaSeEZero(Fields.FJ_19)"
        '
        'txtTituloFI_19
        '
        Me.txtTituloFI_19.Name = "txtTituloFI_19"
        Me.txtTituloFI_19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_19.Style.Font.Bold = True
        Me.txtTituloFI_19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_19.Value = ""
        '
        'TextBox425
        '
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox425.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox425.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox425.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox425.Value = "=VerificaSeEZero(Fields.FI_19)"
        '
        'txtFI19
        '
        Me.txtFI19.Name = "txtFI19"
        Me.txtFI19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI19.Style.Font.Bold = True
        Me.txtFI19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI19.Value = ""
        '
        'TextBox429
        '
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox429.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox429.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox429.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox429.Value = "=VerificaSeEZero(Fields.FT_19)"
        '
        'txtTempos20
        '
        Me.txtTempos20.Name = "txtTempos20"
        Me.txtTempos20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos20.Style.Font.Bold = True
        Me.txtTempos20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos20.Value = ""
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "=VerificaSeEZero(Fields.FJ_20)"
        '
        'txtTituloFI_20
        '
        Me.txtTituloFI_20.Name = "txtTituloFI_20"
        Me.txtTituloFI_20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_20.Style.Font.Bold = True
        Me.txtTituloFI_20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_20.Value = ""
        '
        'TextBox153
        '
        Me.TextBox153.Name = "TextBox153"
        Me.TextBox153.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox153.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox153.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox153.Value = "=VerificaSeEZero(Fields.FI_20)"
        '
        'txtFI20
        '
        Me.txtFI20.Name = "txtFI20"
        Me.txtFI20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI20.Style.Font.Bold = True
        Me.txtFI20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI20.Value = ""
        '
        'TextBox433
        '
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox433.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox433.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox433.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox433.Value = "=VerificaSeEZero(Fields.FT_20)"
        '
        'txtTempos21
        '
        Me.txtTempos21.Name = "txtTempos21"
        Me.txtTempos21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos21.Style.Font.Bold = True
        Me.txtTempos21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos21.Value = ""
        '
        'TextBox438
        '
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox438.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox438.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox438.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox438.Value = "=VerificaSeEZero(Fields.FJ_21)"
        '
        'txtTituloFI_21
        '
        Me.txtTituloFI_21.Name = "txtTituloFI_21"
        Me.txtTituloFI_21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_21.Style.Font.Bold = True
        Me.txtTituloFI_21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_21.Value = ""
        '
        'TextBox442
        '
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox442.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox442.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox442.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox442.Value = "=VerificaSeEZero(Fields.FI_21)"
        '
        'txtFI21
        '
        Me.txtFI21.Name = "txtFI21"
        Me.txtFI21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI21.Style.Font.Bold = True
        Me.txtFI21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI21.Value = ""
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "=VerificaSeEZero(Fields.FT_21)"
        '
        'txtTempos22
        '
        Me.txtTempos22.Name = "txtTempos22"
        Me.txtTempos22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos22.Style.Font.Bold = True
        Me.txtTempos22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos22.Value = ""
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.Value = "=VerificaSeEZero(Fields.FJ_22)"
        '
        'txtTituloFI_22
        '
        Me.txtTituloFI_22.Name = "txtTituloFI_22"
        Me.txtTituloFI_22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_22.Style.Font.Bold = True
        Me.txtTituloFI_22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_22.Value = ""
        '
        'TextBox446
        '
        Me.TextBox446.Name = "TextBox446"
        Me.TextBox446.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox446.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox446.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox446.Value = "=VerificaSeEZero(Fields.FI_22)"
        '
        'txtFI22
        '
        Me.txtFI22.Name = "txtFI22"
        Me.txtFI22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI22.Style.Font.Bold = True
        Me.txtFI22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI22.Value = ""
        '
        'TextBox451
        '
        Me.TextBox451.Name = "TextBox451"
        Me.TextBox451.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox451.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox451.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox451.Value = "=VerificaSeEZero(Fields.FT_22)"
        '
        'txtTempos23
        '
        Me.txtTempos23.Name = "txtTempos23"
        Me.txtTempos23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos23.Style.Font.Bold = True
        Me.txtTempos23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos23.Value = ""
        '
        'TextBox455
        '
        Me.TextBox455.Name = "TextBox455"
        Me.TextBox455.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox455.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox455.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox455.Value = "=VerificaSeEZero(Fields.FJ_23)"
        '
        'txtTituloFI_23
        '
        Me.txtTituloFI_23.Name = "txtTituloFI_23"
        Me.txtTituloFI_23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_23.Style.Font.Bold = True
        Me.txtTituloFI_23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_23.Value = ""
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "=VerificaSeEZero(Fields.FI_23)"
        '
        'txtFI23
        '
        Me.txtFI23.Name = "txtFI23"
        Me.txtFI23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI23.Style.Font.Bold = True
        Me.txtFI23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI23.Value = ""
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = "=VerificaSeEZero(Fields.FT_23)"
        '
        'txtTempos24
        '
        Me.txtTempos24.Name = "txtTempos24"
        Me.txtTempos24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos24.Style.Font.Bold = True
        Me.txtTempos24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos24.Value = ""
        '
        'TextBox459
        '
        Me.TextBox459.Name = "TextBox459"
        Me.TextBox459.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox459.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox459.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox459.Value = "=VerificaSeEZero(Fields.FJ_24)"
        '
        'txtTituloFI_24
        '
        Me.txtTituloFI_24.Name = "txtTituloFI_24"
        Me.txtTituloFI_24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_24.Style.Font.Bold = True
        Me.txtTituloFI_24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_24.Value = ""
        '
        'TextBox464
        '
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox464.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox464.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox464.Value = "=VerificaSeEZero(Fields.FI_24)"
        '
        'txtFI24
        '
        Me.txtFI24.Name = "txtFI24"
        Me.txtFI24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI24.Style.Font.Bold = True
        Me.txtFI24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI24.Value = ""
        '
        'TextBox468
        '
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox468.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox468.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox468.Value = "=VerificaSeEZero(Fields.FT_24)"
        '
        'txtTempos25
        '
        Me.txtTempos25.Name = "txtTempos25"
        Me.txtTempos25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos25.Style.Font.Bold = True
        Me.txtTempos25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos25.Value = ""
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.Value = "=VerificaSeEZero(Fields.FJ_25)"
        '
        'txtTituloFI_25
        '
        Me.txtTituloFI_25.Name = "txtTituloFI_25"
        Me.txtTituloFI_25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_25.Style.Font.Bold = True
        Me.txtTituloFI_25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_25.Value = ""
        '
        'TextBox163
        '
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "=VerificaSeEZero(Fields.FI_25)"
        '
        'txtFI25
        '
        Me.txtFI25.Name = "txtFI25"
        Me.txtFI25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI25.Style.Font.Bold = True
        Me.txtFI25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI25.Value = ""
        '
        'TextBox472
        '
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox472.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox472.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox472.Value = "=VerificaSeEZero(Fields.FT_25)"
        '
        'txtTempos26
        '
        Me.txtTempos26.Name = "txtTempos26"
        Me.txtTempos26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos26.Style.Font.Bold = True
        Me.txtTempos26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos26.Value = ""
        '
        'TextBox477
        '
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox477.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox477.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox477.Value = "=VerificaSeEZero(Fields.FJ_26)"
        '
        'txtTituloFI_26
        '
        Me.txtTituloFI_26.Name = "txtTituloFI_26"
        Me.txtTituloFI_26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_26.Style.Font.Bold = True
        Me.txtTituloFI_26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_26.Value = ""
        '
        'TextBox478
        '
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox478.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox478.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox478.Value = "=VerificaSeEZero(Fields.FI_26)"
        '
        'txtFI26
        '
        Me.txtFI26.Name = "txtFI26"
        Me.txtFI26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI26.Style.Font.Bold = True
        Me.txtFI26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI26.Value = ""
        '
        'TextBox479
        '
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox479.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox479.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox479.Value = "=VerificaSeEZero(Fields.FT_26)"
        '
        'txtTempos27
        '
        Me.txtTempos27.Name = "txtTempos27"
        Me.txtTempos27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos27.Style.Font.Bold = True
        Me.txtTempos27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos27.Value = ""
        '
        'TextBox480
        '
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox480.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox480.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox480.Value = "=VerificaSeEZero(Fields.FJ_27)"
        '
        'txtTituloFI_27
        '
        Me.txtTituloFI_27.Name = "txtTituloFI_27"
        Me.txtTituloFI_27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_27.Style.Font.Bold = True
        Me.txtTituloFI_27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_27.Value = ""
        '
        'TextBox481
        '
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox481.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox481.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox481.Value = "=VerificaSeEZero(Fields.FI_27)"
        '
        'txtFI27
        '
        Me.txtFI27.Name = "txtFI27"
        Me.txtFI27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI27.Style.Font.Bold = True
        Me.txtFI27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI27.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "=VerificaSeEZero(Fields.FT_27)"
        '
        'txtTempos28
        '
        Me.txtTempos28.Name = "txtTempos28"
        Me.txtTempos28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos28.Style.Font.Bold = True
        Me.txtTempos28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos28.Value = ""
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "=VerificaSeEZero(Fields.FJ_28)"
        '
        'txtTituloFI_28
        '
        Me.txtTituloFI_28.Name = "txtTituloFI_28"
        Me.txtTituloFI_28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_28.Style.Font.Bold = True
        Me.txtTituloFI_28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_28.Value = ""
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "=VerificaSeEZero(Fields.FI_28)"
        '
        'txtFI28
        '
        Me.txtFI28.Name = "txtFI28"
        Me.txtFI28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI28.Style.Font.Bold = True
        Me.txtFI28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI28.Value = ""
        '
        'TextBox46
        '
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "=VerificaSeEZero(Fields.FT_28)"
        '
        'txtTempos29
        '
        Me.txtTempos29.Name = "txtTempos29"
        Me.txtTempos29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos29.Style.Font.Bold = True
        Me.txtTempos29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos29.Value = ""
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "=VerificaSeEZero(Fields.FJ_29)"
        '
        'txtTituloFI_29
        '
        Me.txtTituloFI_29.Name = "txtTituloFI_29"
        Me.txtTituloFI_29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_29.Style.Font.Bold = True
        Me.txtTituloFI_29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_29.Value = ""
        '
        'TextBox53
        '
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "=VerificaSeEZero(Fields.FI_29)"
        '
        'txtFI29
        '
        Me.txtFI29.Name = "txtFI29"
        Me.txtFI29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI29.Style.Font.Bold = True
        Me.txtFI29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI29.Value = ""
        '
        'TextBox61
        '
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "=VerificaSeEZero(Fields.FT_29)"
        '
        'txtTempos30
        '
        Me.txtTempos30.Name = "txtTempos30"
        Me.txtTempos30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTempos30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTempos30.Style.Font.Bold = True
        Me.txtTempos30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTempos30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTempos30.Value = ""
        '
        'TextBox62
        '
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "=VerificaSeEZero(Fields.FJ_30)"
        '
        'txtTituloFI_30
        '
        Me.txtTituloFI_30.Name = "txtTituloFI_30"
        Me.txtTituloFI_30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTituloFI_30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTituloFI_30.Style.Font.Bold = True
        Me.txtTituloFI_30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTituloFI_30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloFI_30.Value = ""
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "=VerificaSeEZero(Fields.FI_30)"
        '
        'txtFI30
        '
        Me.txtFI30.Name = "txtFI30"
        Me.txtFI30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtFI30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFI30.Style.Font.Bold = True
        Me.txtFI30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFI30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFI30.Value = ""
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = "=VerificaSeEZero(Fields.FT_30)"
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox381)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox390)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox185)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox394)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox399)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox403)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox188)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox407)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox412)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox416)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox194)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox152)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox420)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox425)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox429)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox195)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox433)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox438)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox442)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox199)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox156)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox446)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox451)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox455)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox200)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox162)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox459)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox464)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox468)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox201)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox163)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox472)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox477)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox478)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox479)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox480)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox481)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox2)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox4)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox37)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox46)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox47)
        Me.Table2.Body.SetCellContent(0, 45, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 46, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 47, Me.TextBox62)
        Me.Table2.Body.SetCellContent(0, 48, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 49, Me.TextBox69)
        tableGroup60.Name = "group60"
        tableGroup60.ReportItem = Me.TextBox147
        Me.Table2.ColumnGroups.Add(tableGroup60)
        tableGroup61.Name = "group61"
        tableGroup61.ReportItem = Me.TextBox386
        Me.Table2.ColumnGroups.Add(tableGroup61)
        '
        'txtDisc15
        '
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc15.Style.Font.Bold = True
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.Value = ""
        tableGroup63.Name = "group63"
        tableGroup63.ReportItem = Me.txtTempos15
        tableGroup62.ChildGroups.Add(tableGroup63)
        tableGroup64.Name = "group64"
        tableGroup64.ReportItem = Me.txtTituloFI_15
        tableGroup62.ChildGroups.Add(tableGroup64)
        tableGroup65.Name = "group65"
        tableGroup65.ReportItem = Me.txtFI15
        tableGroup62.ChildGroups.Add(tableGroup65)
        tableGroup62.Name = "group65p"
        tableGroup62.ReportItem = Me.txtDisc15
        Me.Table2.ColumnGroups.Add(tableGroup62)
        '
        'txtDisc16
        '
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc16.Style.Font.Bold = True
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16.Value = ""
        tableGroup67.Name = "group67"
        tableGroup67.ReportItem = Me.txtTempos16
        tableGroup66.ChildGroups.Add(tableGroup67)
        tableGroup68.Name = "group68"
        tableGroup68.ReportItem = Me.txtTituloFI_16
        tableGroup66.ChildGroups.Add(tableGroup68)
        tableGroup69.Name = "group69"
        tableGroup69.ReportItem = Me.txtFI16
        tableGroup66.ChildGroups.Add(tableGroup69)
        tableGroup66.Name = "group69p"
        tableGroup66.ReportItem = Me.txtDisc16
        Me.Table2.ColumnGroups.Add(tableGroup66)
        '
        'txtDisc17
        '
        Me.txtDisc17.Name = "txtDisc17"
        Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc17.Style.Font.Bold = True
        Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17.Value = ""
        tableGroup71.Name = "group71"
        tableGroup71.ReportItem = Me.txtTempos17
        tableGroup70.ChildGroups.Add(tableGroup71)
        tableGroup72.Name = "group72"
        tableGroup72.ReportItem = Me.txtTituloFI_17
        tableGroup70.ChildGroups.Add(tableGroup72)
        tableGroup73.Name = "group73"
        tableGroup73.ReportItem = Me.txtFI17
        tableGroup70.ChildGroups.Add(tableGroup73)
        tableGroup70.Name = "group73p"
        tableGroup70.ReportItem = Me.txtDisc17
        Me.Table2.ColumnGroups.Add(tableGroup70)
        '
        'txtDisc18
        '
        Me.txtDisc18.Name = "txtDisc18"
        Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18.Style.Font.Bold = True
        Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18.Value = ""
        tableGroup75.Name = "group75"
        tableGroup75.ReportItem = Me.txtTempos18
        tableGroup74.ChildGroups.Add(tableGroup75)
        tableGroup76.Name = "group76"
        tableGroup76.ReportItem = Me.txtTituloFI_18
        tableGroup74.ChildGroups.Add(tableGroup76)
        tableGroup77.Name = "group77"
        tableGroup77.ReportItem = Me.txtFI18
        tableGroup74.ChildGroups.Add(tableGroup77)
        tableGroup74.Name = "group77p"
        tableGroup74.ReportItem = Me.txtDisc18
        Me.Table2.ColumnGroups.Add(tableGroup74)
        '
        'txtDisc19
        '
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19.Style.Font.Bold = True
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19.Value = ""
        tableGroup79.Name = "group79"
        tableGroup79.ReportItem = Me.txtTempos19
        tableGroup78.ChildGroups.Add(tableGroup79)
        tableGroup80.Name = "group80"
        tableGroup80.ReportItem = Me.txtTituloFI_19
        tableGroup78.ChildGroups.Add(tableGroup80)
        tableGroup81.Name = "group81"
        tableGroup81.ReportItem = Me.txtFI19
        tableGroup78.ChildGroups.Add(tableGroup81)
        tableGroup78.Name = "group81p"
        tableGroup78.ReportItem = Me.txtDisc19
        Me.Table2.ColumnGroups.Add(tableGroup78)
        '
        'txtDisc20
        '
        Me.txtDisc20.Name = "txtDisc20"
        Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20.Style.Font.Bold = True
        Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20.Value = ""
        tableGroup83.Name = "group83"
        tableGroup83.ReportItem = Me.txtTempos20
        tableGroup82.ChildGroups.Add(tableGroup83)
        tableGroup84.Name = "group84"
        tableGroup84.ReportItem = Me.txtTituloFI_20
        tableGroup82.ChildGroups.Add(tableGroup84)
        tableGroup85.Name = "group85"
        tableGroup85.ReportItem = Me.txtFI20
        tableGroup82.ChildGroups.Add(tableGroup85)
        tableGroup82.Name = "group85p"
        tableGroup82.ReportItem = Me.txtDisc20
        Me.Table2.ColumnGroups.Add(tableGroup82)
        '
        'txtDisc21
        '
        Me.txtDisc21.Name = "txtDisc21"
        Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21.Style.Font.Bold = True
        Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc21.Value = ""
        tableGroup87.Name = "group87"
        tableGroup87.ReportItem = Me.txtTempos21
        tableGroup86.ChildGroups.Add(tableGroup87)
        tableGroup88.Name = "group88"
        tableGroup88.ReportItem = Me.txtTituloFI_21
        tableGroup86.ChildGroups.Add(tableGroup88)
        tableGroup89.Name = "group89"
        tableGroup89.ReportItem = Me.txtFI21
        tableGroup86.ChildGroups.Add(tableGroup89)
        tableGroup86.Name = "group89p"
        tableGroup86.ReportItem = Me.txtDisc21
        Me.Table2.ColumnGroups.Add(tableGroup86)
        '
        'txtDisc22
        '
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.Font.Bold = True
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc22.Value = ""
        tableGroup91.Name = "group91"
        tableGroup91.ReportItem = Me.txtTempos22
        tableGroup90.ChildGroups.Add(tableGroup91)
        tableGroup92.Name = "group92"
        tableGroup92.ReportItem = Me.txtTituloFI_22
        tableGroup90.ChildGroups.Add(tableGroup92)
        tableGroup93.Name = "group93"
        tableGroup93.ReportItem = Me.txtFI22
        tableGroup90.ChildGroups.Add(tableGroup93)
        tableGroup90.Name = "group93p"
        tableGroup90.ReportItem = Me.txtDisc22
        Me.Table2.ColumnGroups.Add(tableGroup90)
        '
        'txtDisc23
        '
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.Font.Bold = True
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc23.Value = ""
        tableGroup95.Name = "group95"
        tableGroup95.ReportItem = Me.txtTempos23
        tableGroup94.ChildGroups.Add(tableGroup95)
        tableGroup96.Name = "group96"
        tableGroup96.ReportItem = Me.txtTituloFI_23
        tableGroup94.ChildGroups.Add(tableGroup96)
        tableGroup97.Name = "group97"
        tableGroup97.ReportItem = Me.txtFI23
        tableGroup94.ChildGroups.Add(tableGroup97)
        tableGroup94.Name = "group97p"
        tableGroup94.ReportItem = Me.txtDisc23
        Me.Table2.ColumnGroups.Add(tableGroup94)
        '
        'txtDisc24
        '
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.Font.Bold = True
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc24.Value = ""
        tableGroup99.Name = "group99"
        tableGroup99.ReportItem = Me.txtTempos24
        tableGroup98.ChildGroups.Add(tableGroup99)
        tableGroup100.Name = "group100"
        tableGroup100.ReportItem = Me.txtTituloFI_24
        tableGroup98.ChildGroups.Add(tableGroup100)
        tableGroup101.Name = "group101"
        tableGroup101.ReportItem = Me.txtFI24
        tableGroup98.ChildGroups.Add(tableGroup101)
        tableGroup98.Name = "group101p"
        tableGroup98.ReportItem = Me.txtDisc24
        Me.Table2.ColumnGroups.Add(tableGroup98)
        '
        'txtDisc25
        '
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25.Style.Font.Bold = True
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc25.Value = ""
        tableGroup103.Name = "group103"
        tableGroup103.ReportItem = Me.txtTempos25
        tableGroup102.ChildGroups.Add(tableGroup103)
        tableGroup104.Name = "group104"
        tableGroup104.ReportItem = Me.txtTituloFI_25
        tableGroup102.ChildGroups.Add(tableGroup104)
        tableGroup105.Name = "group105"
        tableGroup105.ReportItem = Me.txtFI25
        tableGroup102.ChildGroups.Add(tableGroup105)
        tableGroup102.Name = "group105p"
        tableGroup102.ReportItem = Me.txtDisc25
        Me.Table2.ColumnGroups.Add(tableGroup102)
        '
        'txtDisc26
        '
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26.Style.Font.Bold = True
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc26.Value = ""
        tableGroup107.Name = "group107"
        tableGroup107.ReportItem = Me.txtTempos26
        tableGroup106.ChildGroups.Add(tableGroup107)
        tableGroup108.Name = "group108"
        tableGroup108.ReportItem = Me.txtTituloFI_26
        tableGroup106.ChildGroups.Add(tableGroup108)
        tableGroup109.Name = "group109"
        tableGroup109.ReportItem = Me.txtFI26
        tableGroup106.ChildGroups.Add(tableGroup109)
        tableGroup106.Name = "group109p"
        tableGroup106.ReportItem = Me.txtDisc26
        Me.Table2.ColumnGroups.Add(tableGroup106)
        '
        'txtDisc27
        '
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27.Style.Font.Bold = True
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc27.Value = ""
        tableGroup111.Name = "group111"
        tableGroup111.ReportItem = Me.txtTempos27
        tableGroup110.ChildGroups.Add(tableGroup111)
        tableGroup112.Name = "group112"
        tableGroup112.ReportItem = Me.txtTituloFI_27
        tableGroup110.ChildGroups.Add(tableGroup112)
        tableGroup113.Name = "group113"
        tableGroup113.ReportItem = Me.txtFI27
        tableGroup110.ChildGroups.Add(tableGroup113)
        tableGroup110.Name = "group113p"
        tableGroup110.ReportItem = Me.txtDisc27
        Me.Table2.ColumnGroups.Add(tableGroup110)
        '
        'txtDisc28
        '
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28.Style.Font.Bold = True
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc28.Value = ""
        tableGroup115.Name = "group115"
        tableGroup115.ReportItem = Me.txtTempos28
        tableGroup114.ChildGroups.Add(tableGroup115)
        tableGroup116.Name = "group116"
        tableGroup116.ReportItem = Me.txtTituloFI_28
        tableGroup114.ChildGroups.Add(tableGroup116)
        tableGroup117.Name = "group117"
        tableGroup117.ReportItem = Me.txtFI28
        tableGroup114.ChildGroups.Add(tableGroup117)
        tableGroup114.Name = "group117p"
        tableGroup114.ReportItem = Me.txtDisc28
        Me.Table2.ColumnGroups.Add(tableGroup114)
        '
        'txtDisc29
        '
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc29.Style.Font.Bold = True
        Me.txtDisc29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc29.Value = ""
        tableGroup119.Name = "group119"
        tableGroup119.ReportItem = Me.txtTempos29
        tableGroup118.ChildGroups.Add(tableGroup119)
        tableGroup120.Name = "group120"
        tableGroup120.ReportItem = Me.txtTituloFI_29
        tableGroup118.ChildGroups.Add(tableGroup120)
        tableGroup121.Name = "group121"
        tableGroup121.ReportItem = Me.txtFI29
        tableGroup118.ChildGroups.Add(tableGroup121)
        tableGroup118.Name = "group121p"
        tableGroup118.ReportItem = Me.txtDisc29
        Me.Table2.ColumnGroups.Add(tableGroup118)
        '
        'txtDisc30
        '
        Me.txtDisc30.Name = "txtDisc30"
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7999999999999998R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc30.Style.Font.Bold = True
        Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc30.Value = ""
        tableGroup123.Name = "group123"
        tableGroup123.ReportItem = Me.txtTempos30
        tableGroup122.ChildGroups.Add(tableGroup123)
        tableGroup124.Name = "group124"
        tableGroup124.ReportItem = Me.txtTituloFI_30
        tableGroup122.ChildGroups.Add(tableGroup124)
        tableGroup125.Name = "group125"
        tableGroup125.ReportItem = Me.txtFI30
        tableGroup122.ChildGroups.Add(tableGroup125)
        tableGroup122.Name = "group125p"
        tableGroup122.ReportItem = Me.txtDisc30
        Me.Table2.ColumnGroups.Add(tableGroup122)
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox147, Me.TextBox386, Me.txtTempos15, Me.txtTituloFI_15, Me.txtFI15, Me.txtTempos16, Me.txtTituloFI_16, Me.txtFI16, Me.txtTempos17, Me.txtTituloFI_17, Me.txtFI17, Me.txtTempos18, Me.txtTituloFI_18, Me.txtFI18, Me.txtTempos19, Me.txtTituloFI_19, Me.txtFI19, Me.txtTempos20, Me.txtTituloFI_20, Me.txtFI20, Me.txtTempos21, Me.txtTituloFI_21, Me.txtFI21, Me.txtTempos22, Me.txtTituloFI_22, Me.txtFI22, Me.txtTempos23, Me.txtTituloFI_23, Me.txtFI23, Me.txtTempos24, Me.txtTituloFI_24, Me.txtFI24, Me.txtTempos25, Me.txtTituloFI_25, Me.txtFI25, Me.txtTempos26, Me.txtTituloFI_26, Me.txtFI26, Me.txtTempos27, Me.txtTituloFI_27, Me.txtFI27, Me.txtTempos28, Me.txtTituloFI_28, Me.txtFI28, Me.txtTempos29, Me.txtTituloFI_29, Me.txtFI29, Me.txtTempos30, Me.txtTituloFI_30, Me.txtFI30, Me.txtDisc15, Me.txtDisc16, Me.txtDisc17, Me.txtDisc18, Me.txtDisc19, Me.txtDisc20, Me.txtDisc21, Me.txtDisc22, Me.txtDisc23, Me.txtDisc24, Me.txtDisc25, Me.txtDisc26, Me.txtDisc27, Me.txtDisc28, Me.txtDisc29, Me.txtDisc30, Me.TextBox381, Me.TextBox390, Me.TextBox185, Me.TextBox148, Me.TextBox394, Me.TextBox399, Me.TextBox403, Me.TextBox188, Me.TextBox149, Me.TextBox407, Me.TextBox412, Me.TextBox416, Me.TextBox194, Me.TextBox152, Me.TextBox420, Me.TextBox425, Me.TextBox429, Me.TextBox195, Me.TextBox153, Me.TextBox433, Me.TextBox438, Me.TextBox442, Me.TextBox199, Me.TextBox156, Me.TextBox446, Me.TextBox451, Me.TextBox455, Me.TextBox200, Me.TextBox162, Me.TextBox459, Me.TextBox464, Me.TextBox468, Me.TextBox201, Me.TextBox163, Me.TextBox472, Me.TextBox477, Me.TextBox478, Me.TextBox479, Me.TextBox480, Me.TextBox481, Me.TextBox2, Me.TextBox4, Me.TextBox37, Me.TextBox46, Me.TextBox47, Me.TextBox53, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox69})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table2.Name = "Table2"
        tableGroup126.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup126.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(tableGroup126)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(34.3R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFIFJ15, Me.txtFIFJ16, Me.txtFIFJ17, Me.txtFIFJ18, Me.txtFIFJ19, Me.txtFIFJ20, Me.txtFIFJ21, Me.txtFIFJ22, Me.txtFIFJ23, Me.txtFIFJ24, Me.txtFIFJ25, Me.txtFIFJ26, Me.txtFIFJ27, Me.txtFIFJ28, Me.txtFIFJ29, Me.txtFIFJ30})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(34.3R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.2R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Panel2})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Visible = False
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.2R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.299999999999999R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.45R))
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P71.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'P71
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group1"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.groupHeaderSection, Me.detail, Me.groupFooterSection, Me.pageFooterSection1})
        Me.Name = "P71"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.Landscape = True
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.7R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
