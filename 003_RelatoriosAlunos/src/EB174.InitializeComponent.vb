' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named, placed in its section and, where its name shows a data field,
' bound to it.
Namespace Relatorios.Alunos
Partial Class EB174
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.txtDia = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox1.Name = "TextBox1"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox111.Name = "TextBox111"
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Value = "= Fields.Escola"
        Me.txtDia.Name = "txtDia"
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox164.Name = "TextBox164"
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.Shape1, Me.Shape2, Me.TextBox110, Me.TextBox78, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox31, Me.TextBox32, Me.TextBox35, Me.TextBox42, Me.TextBox49, Me.TextBox56, Me.TextBox63, Me.TextBox67, Me.TextBox71, Me.TextBox76, Me.TextBox77, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox84, Me.TextBox87, Me.TextBox94, Me.TextBox97, Me.TextBox104, Me.TextBox105, Me.TextBox107, Me.TextBox111, Me.txtNomeEscola, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEscola, Me.txtDia, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoCentral, Me.TextBox66, Me.TextBox164})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.groupHeaderSection, Me.groupFooterSection})
        Me.Name = "EB174"
        'each row (a teacher's line of up to seven sessions, built by Generate): the teacher, then each
        'slot's hour, subject, year, class, staff member and room
        Me.TextBox1.Value = "= Fields.Docente"
        Dim caixas = {Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16,
                      Me.TextBox17, Me.TextBox18, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox31, Me.TextBox32,
                      Me.TextBox35, Me.TextBox42, Me.TextBox49, Me.TextBox56, Me.TextBox63, Me.TextBox67, Me.TextBox71, Me.TextBox76, Me.TextBox77, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox84}
        For sessao = 1 To MAX_COLUMNS
            For c = 0 To 5
                caixas((sessao - 1) * 6 + c).Value = "= Fields." & {"Hora", "Disciplina", "Ano", "Turma", "Funcionario", "PavSala"}(c) & sessao
            Next
        Next
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
