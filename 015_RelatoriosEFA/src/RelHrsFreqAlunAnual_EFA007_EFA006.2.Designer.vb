Partial Class RelHrsFreqAlunAnual_EFA007_EFA006
    Inherits Telerik.Reporting.Report
    ' Plainest layout: each declared control is created, named and placed; the detail row shows one Formula per line.
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txt_NomeRelatorio = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDataInicio = New Telerik.Reporting.TextBox()
        Me.txtDataFim = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtJan = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtFev = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtMar = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.txtAbr = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.txtMai = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.txtJun = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.txtJul = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.txtAgo = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.txtSet = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.txtOut = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.txtNov = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txtDocente = New Telerik.Reporting.TextBox()
        Me.txtH1 = New Telerik.Reporting.TextBox()
        Me.txtH2 = New Telerik.Reporting.TextBox()
        Me.txtH3 = New Telerik.Reporting.TextBox()
        Me.txtH4 = New Telerik.Reporting.TextBox()
        Me.txtH5 = New Telerik.Reporting.TextBox()
        Me.txtH6 = New Telerik.Reporting.TextBox()
        Me.txtH7 = New Telerik.Reporting.TextBox()
        Me.txtH8 = New Telerik.Reporting.TextBox()
        Me.txtH9 = New Telerik.Reporting.TextBox()
        Me.txtH10 = New Telerik.Reporting.TextBox()
        Me.txtH11 = New Telerik.Reporting.TextBox()
        Me.txtHtotal = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtH12 = New Telerik.Reporting.TextBox()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.txtDez = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.txtDez2 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.Panel16 = New Telerik.Reporting.Panel()
        Me.txtNov2 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.txtOut2 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.Panel18 = New Telerik.Reporting.Panel()
        Me.txtSet2 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.Panel19 = New Telerik.Reporting.Panel()
        Me.txtAgo2 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.Panel20 = New Telerik.Reporting.Panel()
        Me.txtJul2 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Panel21 = New Telerik.Reporting.Panel()
        Me.txtJun2 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.Panel22 = New Telerik.Reporting.Panel()
        Me.txtMai2 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.Panel23 = New Telerik.Reporting.Panel()
        Me.txtAbr2 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.Panel24 = New Telerik.Reporting.Panel()
        Me.txtMar2 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.Panel25 = New Telerik.Reporting.Panel()
        Me.txtFev2 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.Panel26 = New Telerik.Reporting.Panel()
        Me.txtJan2 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.Panel1.Name = "Panel1"
        Me.txt_NomeRelatorio.Name = "txt_NomeRelatorio"
        Me.TextBox4.Name = "TextBox4"
        Me.txtCurso.Name = "txtCurso"
        Me.TextBox6.Name = "TextBox6"
        Me.txtDataInicio.Name = "txtDataInicio"
        Me.txtDataFim.Name = "txtDataFim"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox2.Name = "TextBox2"
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox3.Name = "TextBox3"
        Me.Panel2.Name = "Panel2"
        Me.TextBox5.Name = "TextBox5"
        Me.txtJan.Name = "txtJan"
        Me.TextBox8.Name = "TextBox8"
        Me.Panel3.Name = "Panel3"
        Me.txtFev.Name = "txtFev"
        Me.TextBox17.Name = "TextBox17"
        Me.Panel4.Name = "Panel4"
        Me.txtMar.Name = "txtMar"
        Me.TextBox19.Name = "TextBox19"
        Me.Panel5.Name = "Panel5"
        Me.txtAbr.Name = "txtAbr"
        Me.TextBox21.Name = "TextBox21"
        Me.Panel6.Name = "Panel6"
        Me.txtMai.Name = "txtMai"
        Me.TextBox23.Name = "TextBox23"
        Me.Panel7.Name = "Panel7"
        Me.txtJun.Name = "txtJun"
        Me.TextBox25.Name = "TextBox25"
        Me.Panel8.Name = "Panel8"
        Me.txtJul.Name = "txtJul"
        Me.TextBox27.Name = "TextBox27"
        Me.Panel9.Name = "Panel9"
        Me.txtAgo.Name = "txtAgo"
        Me.TextBox29.Name = "TextBox29"
        Me.Panel10.Name = "Panel10"
        Me.txtSet.Name = "txtSet"
        Me.TextBox31.Name = "TextBox31"
        Me.Panel11.Name = "Panel11"
        Me.txtOut.Name = "txtOut"
        Me.TextBox33.Name = "TextBox33"
        Me.Panel12.Name = "Panel12"
        Me.txtNov.Name = "txtNov"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox36.Name = "TextBox36"
        Me.txtDocente.Name = "txtDocente"
        Me.txtH1.Name = "txtH1"
        Me.txtH2.Name = "txtH2"
        Me.txtH3.Name = "txtH3"
        Me.txtH4.Name = "txtH4"
        Me.txtH5.Name = "txtH5"
        Me.txtH6.Name = "txtH6"
        Me.txtH7.Name = "txtH7"
        Me.txtH8.Name = "txtH8"
        Me.txtH9.Name = "txtH9"
        Me.txtH10.Name = "txtH10"
        Me.txtH11.Name = "txtH11"
        Me.txtHtotal.Name = "txtHtotal"
        Me.TextBox37.Name = "TextBox37"
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.txtH12.Name = "txtH12"
        Me.Panel13.Name = "Panel13"
        Me.txtDez.Name = "txtDez"
        Me.TextBox16.Name = "TextBox16"
        Me.Panel14.Name = "Panel14"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.TextBox1.Name = "TextBox1"
        Me.Panel15.Name = "Panel15"
        Me.txtDez2.Name = "txtDez2"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox18.Name = "TextBox18"
        Me.Panel16.Name = "Panel16"
        Me.txtNov2.Name = "txtNov2"
        Me.TextBox39.Name = "TextBox39"
        Me.Panel17.Name = "Panel17"
        Me.txtOut2.Name = "txtOut2"
        Me.TextBox41.Name = "TextBox41"
        Me.Panel18.Name = "Panel18"
        Me.txtSet2.Name = "txtSet2"
        Me.TextBox44.Name = "TextBox44"
        Me.Panel19.Name = "Panel19"
        Me.txtAgo2.Name = "txtAgo2"
        Me.TextBox46.Name = "TextBox46"
        Me.Panel20.Name = "Panel20"
        Me.txtJul2.Name = "txtJul2"
        Me.TextBox48.Name = "TextBox48"
        Me.Panel21.Name = "Panel21"
        Me.txtJun2.Name = "txtJun2"
        Me.TextBox50.Name = "TextBox50"
        Me.Panel22.Name = "Panel22"
        Me.txtMai2.Name = "txtMai2"
        Me.TextBox57.Name = "TextBox57"
        Me.Panel23.Name = "Panel23"
        Me.txtAbr2.Name = "txtAbr2"
        Me.TextBox59.Name = "TextBox59"
        Me.Panel24.Name = "Panel24"
        Me.txtMar2.Name = "txtMar2"
        Me.TextBox61.Name = "TextBox61"
        Me.Panel25.Name = "Panel25"
        Me.txtFev2.Name = "txtFev2"
        Me.TextBox63.Name = "TextBox63"
        Me.Panel26.Name = "Panel26"
        Me.txtJan2.Name = "txtJan2"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox96.Name = "TextBox96"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_NomeRelatorio, Me.TextBox4, Me.txtCurso, Me.TextBox6, Me.txtDataInicio, Me.txtDataFim, Me.TextBox9, Me.TextBox2, Me.txtNomeTurma, Me.TextBox13, Me.TextBox3})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Panel1})
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.txtJan, Me.TextBox8})
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFev, Me.TextBox17})
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMar, Me.TextBox19})
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAbr, Me.TextBox21})
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMai, Me.TextBox23})
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtJun, Me.TextBox25})
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtJul, Me.TextBox27})
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAgo, Me.TextBox29})
        Me.Panel10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSet, Me.TextBox31})
        Me.Panel11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOut, Me.TextBox33})
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNov, Me.TextBox35})
        Me.Panel13.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDez, Me.TextBox16})
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNov2, Me.TextBox39})
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtOut2, Me.TextBox41})
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtSet2, Me.TextBox44})
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAgo2, Me.TextBox46})
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtJul2, Me.TextBox48})
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtJun2, Me.TextBox50})
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMai2, Me.TextBox57})
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAbr2, Me.TextBox59})
        Me.Panel24.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMar2, Me.TextBox61})
        Me.Panel25.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFev2, Me.TextBox63})
        Me.Panel26.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtJan2, Me.TextBox65})
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDez2, Me.TextBox12, Me.TextBox14, Me.TextBox18})
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8, Me.Panel9, Me.Panel10, Me.Panel11, Me.Panel12, Me.Panel13, Me.TextBox36})
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.txtDocente.Value = "= Fields.Docente"
        Me.txtH1.Value = "= Fields.H1"
        Me.txtH2.Value = "= Fields.H2"
        Me.txtH3.Value = "= Fields.H3"
        Me.txtH4.Value = "= Fields.H4"
        Me.txtH5.Value = "= Fields.H5"
        Me.txtH6.Value = "= Fields.H6"
        Me.txtH7.Value = "= Fields.H7"
        Me.txtH8.Value = "= Fields.H8"
        Me.txtH9.Value = "= Fields.H9"
        Me.txtH10.Value = "= Fields.H10"
        Me.txtH11.Value = "= Fields.H11"
        Me.txtH12.Value = "= Fields.H12"
        Me.txtHtotal.Value = "= Fields.Htotal"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDocente, Me.txtH1, Me.txtH2, Me.txtH3, Me.txtH4, Me.txtH5, Me.txtH6, Me.txtH7, Me.txtH8, Me.txtH9, Me.txtH10, Me.txtH11, Me.txtH12, Me.txtHtotal, Me.TextBox37})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox20, Me.TextBox22, Me.TextBox24, Me.TextBox26, Me.TextBox28, Me.TextBox30, Me.TextBox32, Me.TextBox34, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55})
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel14, Me.Panel26, Me.Panel25, Me.Panel24, Me.Panel23, Me.Panel22, Me.Panel21, Me.Panel20, Me.Panel19, Me.Panel18, Me.Panel17, Me.Panel16, Me.Panel15})
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        Me.TextBox98.Value = "Impresso em:"
        Me.TextBox96.Value = "= Now()"
        Me.TextBox97.Value = "= Now()"
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox96, Me.TextBox97, Me.TextBox98, Me.TextBox1, Me.pbLogoRodape, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7R)
        Me.ObjectDataSource1.DataSource = GetType(RelHrsFreqAlunAnual_EFA007_EFA006.Formula)
        Me.DataSource = Me.ObjectDataSource1
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.ReportHeaderSection1, Me.detail, Me.ReportFooterSection1, Me.pageFooterSection1})
        Me.Name = "RelHrsFreqAlunAnual_EFA007_EFA006"
        Me.PageSettings.Landscape = True
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
