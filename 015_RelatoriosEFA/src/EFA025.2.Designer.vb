Partial Class EFA025
    Inherits Telerik.Reporting.Report
    ' Plainest layout: each declared control is created, named and placed; Table1 lists Formula.ListaDados under the Modulo and Disciplina headers, Table3 the signatures.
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
        Dim tableGroup39 As New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As New Telerik.Reporting.TableGroup()
        Dim tableGroup54 As New Telerik.Reporting.TableGroup()
        Dim tableGroup55 As New Telerik.Reporting.TableGroup()
        Dim tableGroup56 As New Telerik.Reporting.TableGroup()
        Dim tableGroup57 As New Telerik.Reporting.TableGroup()
        Dim tableGroup58 As New Telerik.Reporting.TableGroup()
        Dim tableGroup59 As New Telerik.Reporting.TableGroup()
        Dim tableGroup60 As New Telerik.Reporting.TableGroup()
        Dim tableGroup61 As New Telerik.Reporting.TableGroup()
        Dim tableGroup62 As New Telerik.Reporting.TableGroup()
        Dim tableGroup63 As New Telerik.Reporting.TableGroup()
        Dim tableGroup64 As New Telerik.Reporting.TableGroup()
        Dim tableGroup65 As New Telerik.Reporting.TableGroup()
        Dim tableGroup66 As New Telerik.Reporting.TableGroup()
        Dim tableGroup67 As New Telerik.Reporting.TableGroup()
        Dim tableGroup68 As New Telerik.Reporting.TableGroup()
        Dim tableGroup69 As New Telerik.Reporting.TableGroup()
        Dim tableGroup70 As New Telerik.Reporting.TableGroup()
        Dim tableGroup71 As New Telerik.Reporting.TableGroup()
        Dim tableGroup72 As New Telerik.Reporting.TableGroup()
        Dim tableGroup73 As New Telerik.Reporting.TableGroup()
        Dim tableGroup74 As New Telerik.Reporting.TableGroup()
        Dim tableGroup75 As New Telerik.Reporting.TableGroup()
        Dim tableGroup76 As New Telerik.Reporting.TableGroup()
        Dim tableGroup77 As New Telerik.Reporting.TableGroup()
        Dim tableGroup78 As New Telerik.Reporting.TableGroup()
        Dim tableGroup79 As New Telerik.Reporting.TableGroup()
        Dim tableGroup80 As New Telerik.Reporting.TableGroup()
        Dim tableGroup81 As New Telerik.Reporting.TableGroup()
        Dim tableGroup82 As New Telerik.Reporting.TableGroup()
        Dim tableGroup83 As New Telerik.Reporting.TableGroup()
        Dim tableGroup84 As New Telerik.Reporting.TableGroup()
        Dim tableGroup85 As New Telerik.Reporting.TableGroup()
        Dim tableGroup86 As New Telerik.Reporting.TableGroup()
        Dim tableGroup87 As New Telerik.Reporting.TableGroup()
        Dim tableGroup88 As New Telerik.Reporting.TableGroup()
        Dim tableGroup89 As New Telerik.Reporting.TableGroup()
        Dim tableGroup90 As New Telerik.Reporting.TableGroup()
        Dim tableGroup91 As New Telerik.Reporting.TableGroup()
        Dim tableGroup92 As New Telerik.Reporting.TableGroup()
        Dim tableGroup93 As New Telerik.Reporting.TableGroup()
        Dim tableGroup94 As New Telerik.Reporting.TableGroup()
        Dim tableGroup95 As New Telerik.Reporting.TableGroup()
        Dim tableGroup96 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup97 As New Telerik.Reporting.TableGroup()
        Dim tableGroup98 As New Telerik.Reporting.TableGroup()
        Dim detailTableGroup99 As New Telerik.Reporting.TableGroup()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.txtDisciplina = New Telerik.Reporting.TextBox()
        Me.txtAnoInicio = New Telerik.Reporting.TextBox()
        Me.txtAnoFim = New Telerik.Reporting.TextBox()
        Me.txtDataDeXaY = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox400 = New Telerik.Reporting.TextBox()
        Me.TextBox401 = New Telerik.Reporting.TextBox()
        Me.TextBox402 = New Telerik.Reporting.TextBox()
        Me.TextBox403 = New Telerik.Reporting.TextBox()
        Me.TextBox404 = New Telerik.Reporting.TextBox()
        Me.TextBox405 = New Telerik.Reporting.TextBox()
        Me.TextBox406 = New Telerik.Reporting.TextBox()
        Me.TextBox407 = New Telerik.Reporting.TextBox()
        Me.TextBox408 = New Telerik.Reporting.TextBox()
        Me.TextBox409 = New Telerik.Reporting.TextBox()
        Me.TextBox410 = New Telerik.Reporting.TextBox()
        Me.TextBox411 = New Telerik.Reporting.TextBox()
        Me.TextBox412 = New Telerik.Reporting.TextBox()
        Me.TextBox413 = New Telerik.Reporting.TextBox()
        Me.TextBox414 = New Telerik.Reporting.TextBox()
        Me.TextBox415 = New Telerik.Reporting.TextBox()
        Me.TextBox416 = New Telerik.Reporting.TextBox()
        Me.TextBox417 = New Telerik.Reporting.TextBox()
        Me.TextBox418 = New Telerik.Reporting.TextBox()
        Me.TextBox419 = New Telerik.Reporting.TextBox()
        Me.TextBox420 = New Telerik.Reporting.TextBox()
        Me.TextBox421 = New Telerik.Reporting.TextBox()
        Me.TextBox422 = New Telerik.Reporting.TextBox()
        Me.TextBox423 = New Telerik.Reporting.TextBox()
        Me.TextBox424 = New Telerik.Reporting.TextBox()
        Me.TextBox425 = New Telerik.Reporting.TextBox()
        Me.TextBox426 = New Telerik.Reporting.TextBox()
        Me.TextBox427 = New Telerik.Reporting.TextBox()
        Me.TextBox428 = New Telerik.Reporting.TextBox()
        Me.TextBox429 = New Telerik.Reporting.TextBox()
        Me.TextBox430 = New Telerik.Reporting.TextBox()
        Me.TextBox431 = New Telerik.Reporting.TextBox()
        Me.TextBox432 = New Telerik.Reporting.TextBox()
        Me.TextBox433 = New Telerik.Reporting.TextBox()
        Me.TextBox434 = New Telerik.Reporting.TextBox()
        Me.TextBox435 = New Telerik.Reporting.TextBox()
        Me.TextBox436 = New Telerik.Reporting.TextBox()
        Me.TextBox437 = New Telerik.Reporting.TextBox()
        Me.TextBox438 = New Telerik.Reporting.TextBox()
        Me.TextBox439 = New Telerik.Reporting.TextBox()
        Me.TextBox440 = New Telerik.Reporting.TextBox()
        Me.TextBox441 = New Telerik.Reporting.TextBox()
        Me.TextBox442 = New Telerik.Reporting.TextBox()
        Me.TextBox443 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_3 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_3 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_4 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_4 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_5 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_5 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_6 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_6 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_7 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_7 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_8 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_8 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_9 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_9 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_10 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_10 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_11 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_11 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_12 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_12 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_13 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_13 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_14 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_14 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_15 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_15 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_16 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_16 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_17 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_17 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_18 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_18 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_19 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_19 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_20 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_20 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_21 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_21 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_22 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_22 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_23 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_23 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_24 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_24 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_25 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_25 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_26 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_26 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_27 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_27 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_28 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_28 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_29 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_29 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_30 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_30 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_31 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_31 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_32 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_32 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_33 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_33 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_34 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_34 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_35 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_35 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_36 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_36 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_37 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_37 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_38 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_38 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_39 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_39 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_40 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_41 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_41 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_42 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_42 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_43 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_43 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_44 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_44 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_45 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_45 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_46 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_46 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_47 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_47 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_48 = New Telerik.Reporting.TextBox()
        Me.txtDisc_1_48 = New Telerik.Reporting.TextBox()
        Me.txtMod_1_40 = New Telerik.Reporting.TextBox()
        Me.TextBox331 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox395 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox399 = New Telerik.Reporting.TextBox()
        Me.TextBox444 = New Telerik.Reporting.TextBox()
        Me.TextBox445 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox396 = New Telerik.Reporting.TextBox()
        Me.TextBox448 = New Telerik.Reporting.TextBox()
        Me.TextBox447 = New Telerik.Reporting.TextBox()
        Me.TextBox446 = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtEFA = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape4 = New Telerik.Reporting.Shape()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.txtTurma.Name = "txtTurma"
        Me.txtDisciplina.Name = "txtDisciplina"
        Me.txtAnoInicio.Name = "txtAnoInicio"
        Me.txtAnoFim.Name = "txtAnoFim"
        Me.txtDataDeXaY.Name = "txtDataDeXaY"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox4.Name = "TextBox4"
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.Table3.Name = "Table3"
        Me.HtmlTextBox5.Name = "HtmlTextBox5"
        Me.TextBox400.Name = "TextBox400"
        Me.TextBox401.Name = "TextBox401"
        Me.TextBox402.Name = "TextBox402"
        Me.TextBox403.Name = "TextBox403"
        Me.TextBox404.Name = "TextBox404"
        Me.TextBox405.Name = "TextBox405"
        Me.TextBox406.Name = "TextBox406"
        Me.TextBox407.Name = "TextBox407"
        Me.TextBox408.Name = "TextBox408"
        Me.TextBox409.Name = "TextBox409"
        Me.TextBox410.Name = "TextBox410"
        Me.TextBox411.Name = "TextBox411"
        Me.TextBox412.Name = "TextBox412"
        Me.TextBox413.Name = "TextBox413"
        Me.TextBox414.Name = "TextBox414"
        Me.TextBox415.Name = "TextBox415"
        Me.TextBox416.Name = "TextBox416"
        Me.TextBox417.Name = "TextBox417"
        Me.TextBox418.Name = "TextBox418"
        Me.TextBox419.Name = "TextBox419"
        Me.TextBox420.Name = "TextBox420"
        Me.TextBox421.Name = "TextBox421"
        Me.TextBox422.Name = "TextBox422"
        Me.TextBox423.Name = "TextBox423"
        Me.TextBox424.Name = "TextBox424"
        Me.TextBox425.Name = "TextBox425"
        Me.TextBox426.Name = "TextBox426"
        Me.TextBox427.Name = "TextBox427"
        Me.TextBox428.Name = "TextBox428"
        Me.TextBox429.Name = "TextBox429"
        Me.TextBox430.Name = "TextBox430"
        Me.TextBox431.Name = "TextBox431"
        Me.TextBox432.Name = "TextBox432"
        Me.TextBox433.Name = "TextBox433"
        Me.TextBox434.Name = "TextBox434"
        Me.TextBox435.Name = "TextBox435"
        Me.TextBox436.Name = "TextBox436"
        Me.TextBox437.Name = "TextBox437"
        Me.TextBox438.Name = "TextBox438"
        Me.TextBox439.Name = "TextBox439"
        Me.TextBox440.Name = "TextBox440"
        Me.TextBox441.Name = "TextBox441"
        Me.TextBox442.Name = "TextBox442"
        Me.TextBox443.Name = "TextBox443"
        Me.txtMod_1_3.Name = "txtMod_1_3"
        Me.txtDisc_1_3.Name = "txtDisc_1_3"
        Me.txtMod_1_4.Name = "txtMod_1_4"
        Me.txtDisc_1_4.Name = "txtDisc_1_4"
        Me.txtMod_1_5.Name = "txtMod_1_5"
        Me.txtDisc_1_5.Name = "txtDisc_1_5"
        Me.txtMod_1_6.Name = "txtMod_1_6"
        Me.txtDisc_1_6.Name = "txtDisc_1_6"
        Me.txtMod_1_7.Name = "txtMod_1_7"
        Me.txtDisc_1_7.Name = "txtDisc_1_7"
        Me.txtMod_1_8.Name = "txtMod_1_8"
        Me.txtDisc_1_8.Name = "txtDisc_1_8"
        Me.txtMod_1_9.Name = "txtMod_1_9"
        Me.txtDisc_1_9.Name = "txtDisc_1_9"
        Me.txtMod_1_10.Name = "txtMod_1_10"
        Me.txtDisc_1_10.Name = "txtDisc_1_10"
        Me.txtMod_1_11.Name = "txtMod_1_11"
        Me.txtDisc_1_11.Name = "txtDisc_1_11"
        Me.txtMod_1_12.Name = "txtMod_1_12"
        Me.txtDisc_1_12.Name = "txtDisc_1_12"
        Me.txtMod_1_13.Name = "txtMod_1_13"
        Me.txtDisc_1_13.Name = "txtDisc_1_13"
        Me.txtMod_1_14.Name = "txtMod_1_14"
        Me.txtDisc_1_14.Name = "txtDisc_1_14"
        Me.txtMod_1_15.Name = "txtMod_1_15"
        Me.txtDisc_1_15.Name = "txtDisc_1_15"
        Me.txtMod_1_16.Name = "txtMod_1_16"
        Me.txtDisc_1_16.Name = "txtDisc_1_16"
        Me.txtMod_1_17.Name = "txtMod_1_17"
        Me.txtDisc_1_17.Name = "txtDisc_1_17"
        Me.txtMod_1_18.Name = "txtMod_1_18"
        Me.txtDisc_1_18.Name = "txtDisc_1_18"
        Me.txtMod_1_19.Name = "txtMod_1_19"
        Me.txtDisc_1_19.Name = "txtDisc_1_19"
        Me.txtMod_1_20.Name = "txtMod_1_20"
        Me.txtDisc_1_20.Name = "txtDisc_1_20"
        Me.txtMod_1_21.Name = "txtMod_1_21"
        Me.txtDisc_1_21.Name = "txtDisc_1_21"
        Me.txtMod_1_22.Name = "txtMod_1_22"
        Me.txtDisc_1_22.Name = "txtDisc_1_22"
        Me.txtMod_1_23.Name = "txtMod_1_23"
        Me.txtDisc_1_23.Name = "txtDisc_1_23"
        Me.txtMod_1_24.Name = "txtMod_1_24"
        Me.txtDisc_1_24.Name = "txtDisc_1_24"
        Me.txtMod_1_25.Name = "txtMod_1_25"
        Me.txtDisc_1_25.Name = "txtDisc_1_25"
        Me.txtMod_1_26.Name = "txtMod_1_26"
        Me.txtDisc_1_26.Name = "txtDisc_1_26"
        Me.txtMod_1_27.Name = "txtMod_1_27"
        Me.txtDisc_1_27.Name = "txtDisc_1_27"
        Me.txtMod_1_28.Name = "txtMod_1_28"
        Me.txtDisc_1_28.Name = "txtDisc_1_28"
        Me.txtMod_1_29.Name = "txtMod_1_29"
        Me.txtDisc_1_29.Name = "txtDisc_1_29"
        Me.txtMod_1_30.Name = "txtMod_1_30"
        Me.txtDisc_1_30.Name = "txtDisc_1_30"
        Me.txtMod_1_31.Name = "txtMod_1_31"
        Me.txtDisc_1_31.Name = "txtDisc_1_31"
        Me.txtMod_1_32.Name = "txtMod_1_32"
        Me.txtDisc_1_32.Name = "txtDisc_1_32"
        Me.txtMod_1_33.Name = "txtMod_1_33"
        Me.txtDisc_1_33.Name = "txtDisc_1_33"
        Me.txtMod_1_34.Name = "txtMod_1_34"
        Me.txtDisc_1_34.Name = "txtDisc_1_34"
        Me.txtMod_1_35.Name = "txtMod_1_35"
        Me.txtDisc_1_35.Name = "txtDisc_1_35"
        Me.txtMod_1_36.Name = "txtMod_1_36"
        Me.txtDisc_1_36.Name = "txtDisc_1_36"
        Me.txtMod_1_37.Name = "txtMod_1_37"
        Me.txtDisc_1_37.Name = "txtDisc_1_37"
        Me.txtMod_1_38.Name = "txtMod_1_38"
        Me.txtDisc_1_38.Name = "txtDisc_1_38"
        Me.txtMod_1_39.Name = "txtMod_1_39"
        Me.txtDisc_1_39.Name = "txtDisc_1_39"
        Me.txtDisc_1_40.Name = "txtDisc_1_40"
        Me.txtMod_1_41.Name = "txtMod_1_41"
        Me.txtDisc_1_41.Name = "txtDisc_1_41"
        Me.txtMod_1_42.Name = "txtMod_1_42"
        Me.txtDisc_1_42.Name = "txtDisc_1_42"
        Me.txtMod_1_43.Name = "txtMod_1_43"
        Me.txtDisc_1_43.Name = "txtDisc_1_43"
        Me.txtMod_1_44.Name = "txtMod_1_44"
        Me.txtDisc_1_44.Name = "txtDisc_1_44"
        Me.txtMod_1_45.Name = "txtMod_1_45"
        Me.txtDisc_1_45.Name = "txtDisc_1_45"
        Me.txtMod_1_46.Name = "txtMod_1_46"
        Me.txtDisc_1_46.Name = "txtDisc_1_46"
        Me.txtMod_1_47.Name = "txtMod_1_47"
        Me.txtDisc_1_47.Name = "txtDisc_1_47"
        Me.txtMod_1_48.Name = "txtMod_1_48"
        Me.txtDisc_1_48.Name = "txtDisc_1_48"
        Me.txtMod_1_40.Name = "txtMod_1_40"
        Me.TextBox331.Name = "TextBox331"
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox395.Name = "TextBox395"
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox444.Name = "TextBox444"
        Me.TextBox445.Name = "TextBox445"
        Me.Shape2.Name = "Shape2"
        Me.Shape1.Name = "Shape1"
        Me.Table1.Name = "Table1"
        Me.Panel3.Name = "Panel3"
        Me.TextBox396.Name = "TextBox396"
        Me.TextBox448.Name = "TextBox448"
        Me.TextBox447.Name = "TextBox447"
        Me.TextBox446.Name = "TextBox446"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.txtEFA.Name = "txtEFA"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.Shape4.Name = "Shape4"
        Me.Shape7.Name = "Shape7"
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtEFA.Value = "Cursos de Educação e Formação de Adultos"
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.txtEFA, Me.pbLogoCentral, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.Shape4, Me.Shape7, Me.TextBox4, Me.txtDisciplina, Me.txtTurma, Me.txtAnoInicio, Me.txtAnoFim, Me.txtDataDeXaY, Me.TextBox399})
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.TextBox193.Value = "Nº "
        Me.TextBox197.Value = "NOME"
        Me.TextBox190.Value = "= Fields.NumProcesso"
        Me.TextBox194.Value = "= Fields.Nome"
        Me.txtMod_1_3.Value = "= Fields.Modulo3"
        Me.txtDisc_1_3.Value = "= Fields.Disciplina3"
        Me.TextBox400.Value = "= VerificaValor(Fields.Campo3)"
        Me.txtMod_1_4.Value = "= Fields.Modulo4"
        Me.txtDisc_1_4.Value = "= Fields.Disciplina4"
        Me.TextBox401.Value = "= VerificaValor(Fields.Campo4)"
        Me.txtMod_1_5.Value = "= Fields.Modulo5"
        Me.txtDisc_1_5.Value = "= Fields.Disciplina5"
        Me.TextBox402.Value = "= VerificaValor(Fields.Campo5)"
        Me.txtMod_1_6.Value = "= Fields.Modulo6"
        Me.txtDisc_1_6.Value = "= Fields.Disciplina6"
        Me.TextBox403.Value = "= VerificaValor(Fields.Campo6)"
        Me.txtMod_1_7.Value = "= Fields.Modulo7"
        Me.txtDisc_1_7.Value = "= Fields.Disciplina7"
        Me.TextBox404.Value = "= VerificaValor(Fields.Campo7)"
        Me.txtMod_1_8.Value = "= Fields.Modulo8"
        Me.txtDisc_1_8.Value = "= Fields.Disciplina8"
        Me.TextBox405.Value = "= VerificaValor(Fields.Campo8)"
        Me.txtMod_1_9.Value = "= Fields.Modulo9"
        Me.txtDisc_1_9.Value = "= Fields.Disciplina9"
        Me.TextBox406.Value = "= VerificaValor(Fields.Campo9)"
        Me.txtMod_1_10.Value = "= Fields.Modulo10"
        Me.txtDisc_1_10.Value = "= Fields.Disciplina10"
        Me.TextBox407.Value = "= VerificaValor(Fields.Campo10)"
        Me.txtMod_1_11.Value = "= Fields.Modulo11"
        Me.txtDisc_1_11.Value = "= Fields.Disciplina11"
        Me.TextBox408.Value = "= VerificaValor(Fields.Campo11)"
        Me.txtMod_1_12.Value = "= Fields.Modulo12"
        Me.txtDisc_1_12.Value = "= Fields.Disciplina12"
        Me.TextBox409.Value = "= VerificaValor(Fields.Campo12)"
        Me.txtMod_1_13.Value = "= Fields.Modulo13"
        Me.txtDisc_1_13.Value = "= Fields.Disciplina13"
        Me.TextBox410.Value = "= VerificaValor(Fields.Campo13)"
        Me.txtMod_1_14.Value = "= Fields.Modulo14"
        Me.txtDisc_1_14.Value = "= Fields.Disciplina14"
        Me.TextBox411.Value = "= VerificaValor(Fields.Campo14)"
        Me.txtMod_1_15.Value = "= Fields.Modulo15"
        Me.txtDisc_1_15.Value = "= Fields.Disciplina15"
        Me.TextBox412.Value = "= VerificaValor(Fields.Campo15)"
        Me.txtMod_1_16.Value = "= Fields.Modulo16"
        Me.txtDisc_1_16.Value = "= Fields.Disciplina16"
        Me.TextBox413.Value = "= VerificaValor(Fields.Campo16)"
        Me.txtMod_1_17.Value = "= Fields.Modulo17"
        Me.txtDisc_1_17.Value = "= Fields.Disciplina17"
        Me.TextBox414.Value = "= VerificaValor(Fields.Campo17)"
        Me.txtMod_1_18.Value = "= Fields.Modulo18"
        Me.txtDisc_1_18.Value = "= Fields.Disciplina18"
        Me.TextBox415.Value = "= VerificaValor(Fields.Campo18)"
        Me.txtMod_1_19.Value = "= Fields.Modulo19"
        Me.txtDisc_1_19.Value = "= Fields.Disciplina19"
        Me.TextBox416.Value = "= VerificaValor(Fields.Campo19)"
        Me.txtMod_1_20.Value = "= Fields.Modulo20"
        Me.txtDisc_1_20.Value = "= Fields.Disciplina20"
        Me.TextBox417.Value = "= VerificaValor(Fields.Campo20)"
        Me.txtMod_1_21.Value = "= Fields.Modulo21"
        Me.txtDisc_1_21.Value = "= Fields.Disciplina21"
        Me.TextBox418.Value = "= VerificaValor(Fields.Campo21)"
        Me.txtMod_1_22.Value = "= Fields.Modulo22"
        Me.txtDisc_1_22.Value = "= Fields.Disciplina22"
        Me.TextBox419.Value = "= VerificaValor(Fields.Campo22)"
        Me.txtMod_1_23.Value = "= Fields.Modulo23"
        Me.txtDisc_1_23.Value = "= Fields.Disciplina23"
        Me.TextBox420.Value = "= VerificaValor(Fields.Campo23)"
        Me.txtMod_1_24.Value = "= Fields.Modulo24"
        Me.txtDisc_1_24.Value = "= Fields.Disciplina24"
        Me.TextBox421.Value = "= VerificaValor(Fields.Campo24)"
        Me.txtMod_1_25.Value = "= Fields.Modulo25"
        Me.txtDisc_1_25.Value = "= Fields.Disciplina25"
        Me.TextBox422.Value = "= VerificaValor(Fields.Campo25)"
        Me.txtMod_1_26.Value = "= Fields.Modulo26"
        Me.txtDisc_1_26.Value = "= Fields.Disciplina26"
        Me.TextBox423.Value = "= VerificaValor(Fields.Campo26)"
        Me.txtMod_1_27.Value = "= Fields.Modulo27"
        Me.txtDisc_1_27.Value = "= Fields.Disciplina27"
        Me.TextBox424.Value = "= VerificaValor(Fields.Campo27)"
        Me.txtMod_1_28.Value = "= Fields.Modulo28"
        Me.txtDisc_1_28.Value = "= Fields.Disciplina28"
        Me.TextBox425.Value = "= VerificaValor(Fields.Campo28)"
        Me.txtMod_1_29.Value = "= Fields.Modulo29"
        Me.txtDisc_1_29.Value = "= Fields.Disciplina29"
        Me.TextBox426.Value = "= VerificaValor(Fields.Campo29)"
        Me.txtMod_1_30.Value = "= Fields.Modulo30"
        Me.txtDisc_1_30.Value = "= Fields.Disciplina30"
        Me.TextBox427.Value = "= VerificaValor(Fields.Campo30)"
        Me.txtMod_1_31.Value = "= Fields.Modulo31"
        Me.txtDisc_1_31.Value = "= Fields.Disciplina31"
        Me.TextBox428.Value = "= VerificaValor(Fields.Campo31)"
        Me.txtMod_1_32.Value = "= Fields.Modulo32"
        Me.txtDisc_1_32.Value = "= Fields.Disciplina32"
        Me.TextBox429.Value = "= VerificaValor(Fields.Campo32)"
        Me.txtMod_1_33.Value = "= Fields.Modulo33"
        Me.txtDisc_1_33.Value = "= Fields.Disciplina33"
        Me.TextBox430.Value = "= VerificaValor(Fields.Campo33)"
        Me.txtMod_1_34.Value = "= Fields.Modulo34"
        Me.txtDisc_1_34.Value = "= Fields.Disciplina34"
        Me.TextBox431.Value = "= VerificaValor(Fields.Campo34)"
        Me.txtMod_1_35.Value = "= Fields.Modulo35"
        Me.txtDisc_1_35.Value = "= Fields.Disciplina35"
        Me.TextBox432.Value = "= VerificaValor(Fields.Campo35)"
        Me.txtMod_1_36.Value = "= Fields.Modulo36"
        Me.txtDisc_1_36.Value = "= Fields.Disciplina36"
        Me.TextBox433.Value = "= VerificaValor(Fields.Campo36)"
        Me.txtMod_1_37.Value = "= Fields.Modulo37"
        Me.txtDisc_1_37.Value = "= Fields.Disciplina37"
        Me.TextBox434.Value = "= VerificaValor(Fields.Campo37)"
        Me.txtMod_1_38.Value = "= Fields.Modulo38"
        Me.txtDisc_1_38.Value = "= Fields.Disciplina38"
        Me.TextBox435.Value = "= VerificaValor(Fields.Campo38)"
        Me.txtMod_1_39.Value = "= Fields.Modulo39"
        Me.txtDisc_1_39.Value = "= Fields.Disciplina39"
        Me.TextBox436.Value = "= VerificaValor(Fields.Campo39)"
        Me.txtMod_1_40.Value = "= Fields.Modulo40"
        Me.txtDisc_1_40.Value = "= Fields.Disciplina40"
        Me.TextBox437.Value = "= VerificaValor(Fields.Campo40)"
        Me.txtMod_1_41.Value = "= Fields.Modulo41"
        Me.txtDisc_1_41.Value = "= Fields.Disciplina41"
        Me.TextBox438.Value = "= VerificaValor(Fields.Campo41)"
        Me.txtMod_1_42.Value = "= Fields.Modulo42"
        Me.txtDisc_1_42.Value = "= Fields.Disciplina42"
        Me.TextBox439.Value = "= VerificaValor(Fields.Campo42)"
        Me.txtMod_1_43.Value = "= Fields.Modulo43"
        Me.txtDisc_1_43.Value = "= Fields.Disciplina43"
        Me.TextBox440.Value = "= VerificaValor(Fields.Campo43)"
        Me.txtMod_1_44.Value = "= Fields.Modulo44"
        Me.txtDisc_1_44.Value = "= Fields.Disciplina44"
        Me.TextBox441.Value = "= VerificaValor(Fields.Campo44)"
        Me.txtMod_1_45.Value = "= Fields.Modulo45"
        Me.txtDisc_1_45.Value = "= Fields.Disciplina45"
        Me.TextBox442.Value = "= VerificaValor(Fields.Campo45)"
        Me.txtMod_1_46.Value = "= Fields.Modulo46"
        Me.txtDisc_1_46.Value = "= Fields.Disciplina46"
        Me.TextBox443.Value = "= VerificaValor(Fields.Campo46)"
        Me.txtMod_1_47.Value = "= Fields.Modulo47"
        Me.txtDisc_1_47.Value = "= Fields.Disciplina47"
        Me.TextBox444.Value = "= VerificaValor(Fields.Campo47)"
        Me.txtMod_1_48.Value = "= Fields.Modulo48"
        Me.txtDisc_1_48.Value = "= Fields.Disciplina48"
        Me.TextBox445.Value = "= VerificaValor(Fields.Campo48)"
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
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
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox190)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox194)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox400)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox401)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox402)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox403)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox404)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox405)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox406)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox407)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox408)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox409)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox410)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox411)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox412)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox413)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox414)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox415)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox416)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox417)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox418)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox419)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox420)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox421)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox422)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox423)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox424)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox425)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox426)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox427)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox428)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox429)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox430)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox431)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox432)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox433)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox434)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox435)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox436)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox437)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox438)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox439)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox440)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox441)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox442)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox443)
        Me.Table1.Body.SetCellContent(0, 46, Me.TextBox444)
        Me.Table1.Body.SetCellContent(0, 47, Me.TextBox445)
        tableGroup1.ReportItem = Me.TextBox331
        tableGroup2.ReportItem = Me.TextBox193
        tableGroup1.ChildGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        tableGroup3.ReportItem = Me.TextBox395
        tableGroup4.ReportItem = Me.TextBox197
        tableGroup3.ChildGroups.Add(tableGroup4)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        tableGroup5.ReportItem = Me.txtMod_1_3
        tableGroup6.ReportItem = Me.txtDisc_1_3
        tableGroup5.ChildGroups.Add(tableGroup6)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        tableGroup7.ReportItem = Me.txtMod_1_4
        tableGroup8.ReportItem = Me.txtDisc_1_4
        tableGroup7.ChildGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup7)
        tableGroup9.ReportItem = Me.txtMod_1_5
        tableGroup10.ReportItem = Me.txtDisc_1_5
        tableGroup9.ChildGroups.Add(tableGroup10)
        Me.Table1.ColumnGroups.Add(tableGroup9)
        tableGroup11.ReportItem = Me.txtMod_1_6
        tableGroup12.ReportItem = Me.txtDisc_1_6
        tableGroup11.ChildGroups.Add(tableGroup12)
        Me.Table1.ColumnGroups.Add(tableGroup11)
        tableGroup13.ReportItem = Me.txtMod_1_7
        tableGroup14.ReportItem = Me.txtDisc_1_7
        tableGroup13.ChildGroups.Add(tableGroup14)
        Me.Table1.ColumnGroups.Add(tableGroup13)
        tableGroup15.ReportItem = Me.txtMod_1_8
        tableGroup16.ReportItem = Me.txtDisc_1_8
        tableGroup15.ChildGroups.Add(tableGroup16)
        Me.Table1.ColumnGroups.Add(tableGroup15)
        tableGroup17.ReportItem = Me.txtMod_1_9
        tableGroup18.ReportItem = Me.txtDisc_1_9
        tableGroup17.ChildGroups.Add(tableGroup18)
        Me.Table1.ColumnGroups.Add(tableGroup17)
        tableGroup19.ReportItem = Me.txtMod_1_10
        tableGroup20.ReportItem = Me.txtDisc_1_10
        tableGroup19.ChildGroups.Add(tableGroup20)
        Me.Table1.ColumnGroups.Add(tableGroup19)
        tableGroup21.ReportItem = Me.txtMod_1_11
        tableGroup22.ReportItem = Me.txtDisc_1_11
        tableGroup21.ChildGroups.Add(tableGroup22)
        Me.Table1.ColumnGroups.Add(tableGroup21)
        tableGroup23.ReportItem = Me.txtMod_1_12
        tableGroup24.ReportItem = Me.txtDisc_1_12
        tableGroup23.ChildGroups.Add(tableGroup24)
        Me.Table1.ColumnGroups.Add(tableGroup23)
        tableGroup25.ReportItem = Me.txtMod_1_13
        tableGroup26.ReportItem = Me.txtDisc_1_13
        tableGroup25.ChildGroups.Add(tableGroup26)
        Me.Table1.ColumnGroups.Add(tableGroup25)
        tableGroup27.ReportItem = Me.txtMod_1_14
        tableGroup28.ReportItem = Me.txtDisc_1_14
        tableGroup27.ChildGroups.Add(tableGroup28)
        Me.Table1.ColumnGroups.Add(tableGroup27)
        tableGroup29.ReportItem = Me.txtMod_1_15
        tableGroup30.ReportItem = Me.txtDisc_1_15
        tableGroup29.ChildGroups.Add(tableGroup30)
        Me.Table1.ColumnGroups.Add(tableGroup29)
        tableGroup31.ReportItem = Me.txtMod_1_16
        tableGroup32.ReportItem = Me.txtDisc_1_16
        tableGroup31.ChildGroups.Add(tableGroup32)
        Me.Table1.ColumnGroups.Add(tableGroup31)
        tableGroup33.ReportItem = Me.txtMod_1_17
        tableGroup34.ReportItem = Me.txtDisc_1_17
        tableGroup33.ChildGroups.Add(tableGroup34)
        Me.Table1.ColumnGroups.Add(tableGroup33)
        tableGroup35.ReportItem = Me.txtMod_1_18
        tableGroup36.ReportItem = Me.txtDisc_1_18
        tableGroup35.ChildGroups.Add(tableGroup36)
        Me.Table1.ColumnGroups.Add(tableGroup35)
        tableGroup37.ReportItem = Me.txtMod_1_19
        tableGroup38.ReportItem = Me.txtDisc_1_19
        tableGroup37.ChildGroups.Add(tableGroup38)
        Me.Table1.ColumnGroups.Add(tableGroup37)
        tableGroup39.ReportItem = Me.txtMod_1_20
        tableGroup40.ReportItem = Me.txtDisc_1_20
        tableGroup39.ChildGroups.Add(tableGroup40)
        Me.Table1.ColumnGroups.Add(tableGroup39)
        tableGroup41.ReportItem = Me.txtMod_1_21
        tableGroup42.ReportItem = Me.txtDisc_1_21
        tableGroup41.ChildGroups.Add(tableGroup42)
        Me.Table1.ColumnGroups.Add(tableGroup41)
        tableGroup43.ReportItem = Me.txtMod_1_22
        tableGroup44.ReportItem = Me.txtDisc_1_22
        tableGroup43.ChildGroups.Add(tableGroup44)
        Me.Table1.ColumnGroups.Add(tableGroup43)
        tableGroup45.ReportItem = Me.txtMod_1_23
        tableGroup46.ReportItem = Me.txtDisc_1_23
        tableGroup45.ChildGroups.Add(tableGroup46)
        Me.Table1.ColumnGroups.Add(tableGroup45)
        tableGroup47.ReportItem = Me.txtMod_1_24
        tableGroup48.ReportItem = Me.txtDisc_1_24
        tableGroup47.ChildGroups.Add(tableGroup48)
        Me.Table1.ColumnGroups.Add(tableGroup47)
        tableGroup49.ReportItem = Me.txtMod_1_25
        tableGroup50.ReportItem = Me.txtDisc_1_25
        tableGroup49.ChildGroups.Add(tableGroup50)
        Me.Table1.ColumnGroups.Add(tableGroup49)
        tableGroup51.ReportItem = Me.txtMod_1_26
        tableGroup52.ReportItem = Me.txtDisc_1_26
        tableGroup51.ChildGroups.Add(tableGroup52)
        Me.Table1.ColumnGroups.Add(tableGroup51)
        tableGroup53.ReportItem = Me.txtMod_1_27
        tableGroup54.ReportItem = Me.txtDisc_1_27
        tableGroup53.ChildGroups.Add(tableGroup54)
        Me.Table1.ColumnGroups.Add(tableGroup53)
        tableGroup55.ReportItem = Me.txtMod_1_28
        tableGroup56.ReportItem = Me.txtDisc_1_28
        tableGroup55.ChildGroups.Add(tableGroup56)
        Me.Table1.ColumnGroups.Add(tableGroup55)
        tableGroup57.ReportItem = Me.txtMod_1_29
        tableGroup58.ReportItem = Me.txtDisc_1_29
        tableGroup57.ChildGroups.Add(tableGroup58)
        Me.Table1.ColumnGroups.Add(tableGroup57)
        tableGroup59.ReportItem = Me.txtMod_1_30
        tableGroup60.ReportItem = Me.txtDisc_1_30
        tableGroup59.ChildGroups.Add(tableGroup60)
        Me.Table1.ColumnGroups.Add(tableGroup59)
        tableGroup61.ReportItem = Me.txtMod_1_31
        tableGroup62.ReportItem = Me.txtDisc_1_31
        tableGroup61.ChildGroups.Add(tableGroup62)
        Me.Table1.ColumnGroups.Add(tableGroup61)
        tableGroup63.ReportItem = Me.txtMod_1_32
        tableGroup64.ReportItem = Me.txtDisc_1_32
        tableGroup63.ChildGroups.Add(tableGroup64)
        Me.Table1.ColumnGroups.Add(tableGroup63)
        tableGroup65.ReportItem = Me.txtMod_1_33
        tableGroup66.ReportItem = Me.txtDisc_1_33
        tableGroup65.ChildGroups.Add(tableGroup66)
        Me.Table1.ColumnGroups.Add(tableGroup65)
        tableGroup67.ReportItem = Me.txtMod_1_34
        tableGroup68.ReportItem = Me.txtDisc_1_34
        tableGroup67.ChildGroups.Add(tableGroup68)
        Me.Table1.ColumnGroups.Add(tableGroup67)
        tableGroup69.ReportItem = Me.txtMod_1_35
        tableGroup70.ReportItem = Me.txtDisc_1_35
        tableGroup69.ChildGroups.Add(tableGroup70)
        Me.Table1.ColumnGroups.Add(tableGroup69)
        tableGroup71.ReportItem = Me.txtMod_1_36
        tableGroup72.ReportItem = Me.txtDisc_1_36
        tableGroup71.ChildGroups.Add(tableGroup72)
        Me.Table1.ColumnGroups.Add(tableGroup71)
        tableGroup73.ReportItem = Me.txtMod_1_37
        tableGroup74.ReportItem = Me.txtDisc_1_37
        tableGroup73.ChildGroups.Add(tableGroup74)
        Me.Table1.ColumnGroups.Add(tableGroup73)
        tableGroup75.ReportItem = Me.txtMod_1_38
        tableGroup76.ReportItem = Me.txtDisc_1_38
        tableGroup75.ChildGroups.Add(tableGroup76)
        Me.Table1.ColumnGroups.Add(tableGroup75)
        tableGroup77.ReportItem = Me.txtMod_1_39
        tableGroup78.ReportItem = Me.txtDisc_1_39
        tableGroup77.ChildGroups.Add(tableGroup78)
        Me.Table1.ColumnGroups.Add(tableGroup77)
        tableGroup79.ReportItem = Me.txtMod_1_40
        tableGroup80.ReportItem = Me.txtDisc_1_40
        tableGroup79.ChildGroups.Add(tableGroup80)
        Me.Table1.ColumnGroups.Add(tableGroup79)
        tableGroup81.ReportItem = Me.txtMod_1_41
        tableGroup82.ReportItem = Me.txtDisc_1_41
        tableGroup81.ChildGroups.Add(tableGroup82)
        Me.Table1.ColumnGroups.Add(tableGroup81)
        tableGroup83.ReportItem = Me.txtMod_1_42
        tableGroup84.ReportItem = Me.txtDisc_1_42
        tableGroup83.ChildGroups.Add(tableGroup84)
        Me.Table1.ColumnGroups.Add(tableGroup83)
        tableGroup85.ReportItem = Me.txtMod_1_43
        tableGroup86.ReportItem = Me.txtDisc_1_43
        tableGroup85.ChildGroups.Add(tableGroup86)
        Me.Table1.ColumnGroups.Add(tableGroup85)
        tableGroup87.ReportItem = Me.txtMod_1_44
        tableGroup88.ReportItem = Me.txtDisc_1_44
        tableGroup87.ChildGroups.Add(tableGroup88)
        Me.Table1.ColumnGroups.Add(tableGroup87)
        tableGroup89.ReportItem = Me.txtMod_1_45
        tableGroup90.ReportItem = Me.txtDisc_1_45
        tableGroup89.ChildGroups.Add(tableGroup90)
        Me.Table1.ColumnGroups.Add(tableGroup89)
        tableGroup91.ReportItem = Me.txtMod_1_46
        tableGroup92.ReportItem = Me.txtDisc_1_46
        tableGroup91.ChildGroups.Add(tableGroup92)
        Me.Table1.ColumnGroups.Add(tableGroup91)
        tableGroup93.ReportItem = Me.txtMod_1_47
        tableGroup94.ReportItem = Me.txtDisc_1_47
        tableGroup93.ChildGroups.Add(tableGroup94)
        Me.Table1.ColumnGroups.Add(tableGroup93)
        tableGroup95.ReportItem = Me.txtMod_1_48
        tableGroup96.ReportItem = Me.txtDisc_1_48
        tableGroup95.ChildGroups.Add(tableGroup96)
        Me.Table1.ColumnGroups.Add(tableGroup95)
        detailTableGroup97.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table1.RowGroups.Add(detailTableGroup97)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox190, Me.TextBox194, Me.TextBox400, Me.TextBox401, Me.TextBox402, Me.TextBox403, Me.TextBox404, Me.TextBox405, Me.TextBox406, Me.TextBox407, Me.TextBox408, Me.TextBox409, Me.TextBox410, Me.TextBox411, Me.TextBox412, Me.TextBox413, Me.TextBox414, Me.TextBox415, Me.TextBox416, Me.TextBox417, Me.TextBox418, Me.TextBox419, Me.TextBox420, Me.TextBox421, Me.TextBox422, Me.TextBox423, Me.TextBox424, Me.TextBox425, Me.TextBox426, Me.TextBox427, Me.TextBox428, Me.TextBox429, Me.TextBox430, Me.TextBox431, Me.TextBox432, Me.TextBox433, Me.TextBox434, Me.TextBox435, Me.TextBox436, Me.TextBox437, Me.TextBox438, Me.TextBox439, Me.TextBox440, Me.TextBox441, Me.TextBox442, Me.TextBox443, Me.TextBox444, Me.TextBox445, Me.TextBox331, Me.TextBox193, Me.TextBox395, Me.TextBox197, Me.txtMod_1_3, Me.txtDisc_1_3, Me.txtMod_1_4, Me.txtDisc_1_4, Me.txtMod_1_5, Me.txtDisc_1_5, Me.txtMod_1_6, Me.txtDisc_1_6, Me.txtMod_1_7, Me.txtDisc_1_7, Me.txtMod_1_8, Me.txtDisc_1_8, Me.txtMod_1_9, Me.txtDisc_1_9, Me.txtMod_1_10, Me.txtDisc_1_10, Me.txtMod_1_11, Me.txtDisc_1_11, Me.txtMod_1_12, Me.txtDisc_1_12, Me.txtMod_1_13, Me.txtDisc_1_13, Me.txtMod_1_14, Me.txtDisc_1_14, Me.txtMod_1_15, Me.txtDisc_1_15, Me.txtMod_1_16, Me.txtDisc_1_16, Me.txtMod_1_17, Me.txtDisc_1_17, Me.txtMod_1_18, Me.txtDisc_1_18, Me.txtMod_1_19, Me.txtDisc_1_19, Me.txtMod_1_20, Me.txtDisc_1_20, Me.txtMod_1_21, Me.txtDisc_1_21, Me.txtMod_1_22, Me.txtDisc_1_22, Me.txtMod_1_23, Me.txtDisc_1_23, Me.txtMod_1_24, Me.txtDisc_1_24, Me.txtMod_1_25, Me.txtDisc_1_25, Me.txtMod_1_26, Me.txtDisc_1_26, Me.txtMod_1_27, Me.txtDisc_1_27, Me.txtMod_1_28, Me.txtDisc_1_28, Me.txtMod_1_29, Me.txtDisc_1_29, Me.txtMod_1_30, Me.txtDisc_1_30, Me.txtMod_1_31, Me.txtDisc_1_31, Me.txtMod_1_32, Me.txtDisc_1_32, Me.txtMod_1_33, Me.txtDisc_1_33, Me.txtMod_1_34, Me.txtDisc_1_34, Me.txtMod_1_35, Me.txtDisc_1_35, Me.txtMod_1_36, Me.txtDisc_1_36, Me.txtMod_1_37, Me.txtDisc_1_37, Me.txtMod_1_38, Me.txtDisc_1_38, Me.txtMod_1_39, Me.txtDisc_1_39, Me.txtMod_1_40, Me.txtDisc_1_40, Me.txtMod_1_41, Me.txtDisc_1_41, Me.txtMod_1_42, Me.txtDisc_1_42, Me.txtMod_1_43, Me.txtDisc_1_43, Me.txtMod_1_44, Me.txtDisc_1_44, Me.txtMod_1_45, Me.txtDisc_1_45, Me.txtMod_1_46, Me.txtDisc_1_46, Me.txtMod_1_47, Me.txtDisc_1_47, Me.txtMod_1_48, Me.txtDisc_1_48})
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.TextBox396.Value = "= Fields.Assinatura"
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox396})
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.Assinaturas"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.Panel3)
        tableGroup98.ReportItem = Me.HtmlTextBox5
        Me.Table3.ColumnGroups.Add(tableGroup98)
        detailTableGroup99.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        Me.Table3.RowGroups.Add(detailTableGroup99)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3, Me.HtmlTextBox5})
        Me.TextBox446.Value = "= Fields.Mediador"
        Me.TextBox447.Value = "= Fields.DataMediador"
        Me.TextBox448.Value = "= Fields.DataProfessor"
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3, Me.TextBox446, Me.TextBox447, Me.TextBox448, Me.Shape1, Me.Shape2})
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.1R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.ObjectDataSource1.DataSource = GetType(EFA025.Formula)
        Me.DataSource = Me.ObjectDataSource1
        Dim group As New Telerik.Reporting.Group()
        group.GroupHeader = Me.groupHeaderSection
        group.GroupFooter = Me.groupFooterSection
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ReportHeaderSection1, Me.groupHeaderSection, Me.detail, Me.groupFooterSection, Me.pageFooterSection1})
        Me.Name = "EFA025"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
