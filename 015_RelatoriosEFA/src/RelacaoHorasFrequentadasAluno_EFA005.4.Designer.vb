Partial Class RelacaoHorasFrequentadasAluno_EFA005
    Inherits Telerik.Reporting.Report

    ' Plainest layout: creates, names and places the controls, then InitializeComponentPart2 and InitializeComponentPart4 fill the detail row, the footer and the day headers.
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txt_NomeRelatorio = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.txtCurso = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDataInicio = New Telerik.Reporting.TextBox()
        Me.txtDataFim = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtAno = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.txtMes = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.pbRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtDia1 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtDia2 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtDia3 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.txtDia4 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.txtDia5 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.txtDia6 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.txtDia7 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.txtDia8 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.txtDia9 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.txtDia10 = New Telerik.Reporting.TextBox()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.txtDia12 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.txtDia11 = New Telerik.Reporting.TextBox()
        Me.Panel26 = New Telerik.Reporting.Panel()
        Me.txtDia13 = New Telerik.Reporting.TextBox()
        Me.txtDia14 = New Telerik.Reporting.TextBox()
        Me.txtDia15 = New Telerik.Reporting.TextBox()
        Me.txtDia16 = New Telerik.Reporting.TextBox()
        Me.txtDia17 = New Telerik.Reporting.TextBox()
        Me.txtDia18 = New Telerik.Reporting.TextBox()
        Me.txtDia19 = New Telerik.Reporting.TextBox()
        Me.txtDia20 = New Telerik.Reporting.TextBox()
        Me.txtDia21 = New Telerik.Reporting.TextBox()
        Me.txtDia22 = New Telerik.Reporting.TextBox()
        Me.txtDia23 = New Telerik.Reporting.TextBox()
        Me.Panel27 = New Telerik.Reporting.Panel()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.Panel19 = New Telerik.Reporting.Panel()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.Panel20 = New Telerik.Reporting.Panel()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.Panel21 = New Telerik.Reporting.Panel()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.Panel22 = New Telerik.Reporting.Panel()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.Panel23 = New Telerik.Reporting.Panel()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.Panel24 = New Telerik.Reporting.Panel()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.Panel25 = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Panel28 = New Telerik.Reporting.Panel()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Panel29 = New Telerik.Reporting.Panel()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.Panel18 = New Telerik.Reporting.Panel()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.Panel16 = New Telerik.Reporting.Panel()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.Panel30 = New Telerik.Reporting.Panel()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.TextBox3.Name = "TextBox3"
        Me.Panel1.Name = "Panel1"
        Me.txt_NomeRelatorio.Name = "txt_NomeRelatorio"
        Me.TextBox4.Name = "TextBox4"
        Me.txtCurso.Name = "txtCurso"
        Me.TextBox6.Name = "TextBox6"
        Me.txtDataInicio.Name = "txtDataInicio"
        Me.txtDataFim.Name = "txtDataFim"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox10.Name = "TextBox10"
        Me.txtAno.Name = "txtAno"
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.TextBox13.Name = "TextBox13"
        Me.txtMes.Name = "txtMes"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox51.Name = "TextBox51"
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.pbRodape.Name = "pbRodape"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox100.Name = "TextBox100"
        Me.Panel2.Name = "Panel2"
        Me.txtDia1.Name = "txtDia1"
        Me.Panel3.Name = "Panel3"
        Me.txtDia2.Name = "txtDia2"
        Me.Panel4.Name = "Panel4"
        Me.txtDia3.Name = "txtDia3"
        Me.Panel5.Name = "Panel5"
        Me.txtDia4.Name = "txtDia4"
        Me.Panel6.Name = "Panel6"
        Me.txtDia5.Name = "txtDia5"
        Me.Panel7.Name = "Panel7"
        Me.txtDia6.Name = "txtDia6"
        Me.Panel8.Name = "Panel8"
        Me.txtDia7.Name = "txtDia7"
        Me.Panel9.Name = "Panel9"
        Me.txtDia8.Name = "txtDia8"
        Me.Panel10.Name = "Panel10"
        Me.txtDia9.Name = "txtDia9"
        Me.Panel11.Name = "Panel11"
        Me.txtDia10.Name = "txtDia10"
        Me.Panel13.Name = "Panel13"
        Me.txtDia12.Name = "txtDia12"
        Me.Panel12.Name = "Panel12"
        Me.txtDia11.Name = "txtDia11"
        Me.Panel26.Name = "Panel26"
        Me.txtDia13.Name = "txtDia13"
        Me.txtDia14.Name = "txtDia14"
        Me.txtDia15.Name = "txtDia15"
        Me.txtDia16.Name = "txtDia16"
        Me.txtDia17.Name = "txtDia17"
        Me.txtDia18.Name = "txtDia18"
        Me.txtDia19.Name = "txtDia19"
        Me.txtDia20.Name = "txtDia20"
        Me.txtDia21.Name = "txtDia21"
        Me.txtDia22.Name = "txtDia22"
        Me.txtDia23.Name = "txtDia23"
        Me.Panel27.Name = "Panel27"
        Me.TextBox36.Name = "TextBox36"
        Me.Panel14.Name = "Panel14"
        Me.TextBox1.Name = "TextBox1"
        Me.Panel17.Name = "Panel17"
        Me.TextBox24.Name = "TextBox24"
        Me.Panel15.Name = "Panel15"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox25.Name = "TextBox25"
        Me.Panel19.Name = "Panel19"
        Me.TextBox27.Name = "TextBox27"
        Me.Panel20.Name = "Panel20"
        Me.TextBox28.Name = "TextBox28"
        Me.Panel21.Name = "Panel21"
        Me.TextBox29.Name = "TextBox29"
        Me.Panel22.Name = "Panel22"
        Me.TextBox30.Name = "TextBox30"
        Me.Panel23.Name = "Panel23"
        Me.TextBox31.Name = "TextBox31"
        Me.Panel24.Name = "Panel24"
        Me.TextBox32.Name = "TextBox32"
        Me.Panel25.Name = "Panel25"
        Me.TextBox33.Name = "TextBox33"
        Me.Panel28.Name = "Panel28"
        Me.TextBox34.Name = "TextBox34"
        Me.Panel29.Name = "Panel29"
        Me.TextBox35.Name = "TextBox35"
        Me.Panel18.Name = "Panel18"
        Me.TextBox26.Name = "TextBox26"
        Me.Panel16.Name = "Panel16"
        Me.TextBox22.Name = "TextBox22"
        Me.Panel30.Name = "Panel30"
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txt_NomeRelatorio, Me.TextBox4, Me.txtCurso, Me.TextBox6, Me.txtDataInicio, Me.txtDataFim, Me.TextBox9, Me.TextBox2, Me.TextBox10, Me.txtAno, Me.txtNomeTurma, Me.TextBox13, Me.txtMes, Me.TextBox15})
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.TextBox3, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Panel1})
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia1})
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia2})
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia3})
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia4})
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia5})
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia6})
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia7})
        Me.Panel9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDia8})
        Me.Panel14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.Panel17.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox24})
        Me.Panel19.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox27})
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox28})
        Me.Panel21.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox29})
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30})
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox31})
        Me.Panel24.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox32})
        Me.Panel25.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33})
        Me.Panel28.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox34})
        Me.Panel29.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox35})
        Me.Panel18.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26})
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox21, Me.TextBox20, Me.TextBox19, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox14, Me.TextBox12, Me.TextBox11, Me.TextBox8, Me.TextBox7, Me.TextBox23, Me.TextBox25})
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox5, Me.Panel27, Me.Panel2, Me.Panel3, Me.Panel4, Me.Panel5, Me.Panel6, Me.Panel7, Me.Panel8, Me.Panel9, Me.Panel10, Me.Panel11, Me.Panel12, Me.Panel13, Me.Panel26, Me.txtDia14, Me.txtDia15, Me.txtDia16, Me.txtDia17, Me.txtDia18, Me.txtDia19, Me.txtDia20, Me.txtDia21, Me.txtDia22, Me.txtDia23, Me.TextBox37, Me.Panel14, Me.Panel15, Me.Panel16, Me.Panel17, Me.Panel18, Me.Panel19, Me.Panel20, Me.Panel21, Me.Panel22, Me.Panel23, Me.Panel24, Me.Panel25, Me.Panel28, Me.Panel29, Me.TextBox78})
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0R)
        ' TextBox77 stays out of the sections: its "= Fields.Dez" names no member of Formula.
        InitializeComponentPart2()
        InitializeComponentPart4()
    End Sub
End Class
