' Plain layout: no designer part of this report holds InitializeComponent, so each declared
' control is created here, named and placed in its section. The 17 panels of three boxes are the
' Formula's 17 subject slots (six Sc, three C, six T, two P, by panel number), each showing the
' subject, its hours and its CF; the two pictures show the Formula's two images. The Formula's
' other texts (the school, the report, the student, the course, the components' CF and the final
' mark) get a box each, which no declared name shows.
Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
Partial Class Relatorio
    Private Sub InitializeComponent()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.PictureBox2 = New Telerik.Reporting.PictureBox()
        Me.PanelModulos = New Telerik.Reporting.Panel()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TableModulos = New Telerik.Reporting.Table()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.Panel21 = New Telerik.Reporting.Panel()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.Panel22 = New Telerik.Reporting.Panel()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.Panel23 = New Telerik.Reporting.Panel()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.Panel16 = New Telerik.Reporting.Panel()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.Panel17 = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.Panel18 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.Panel19 = New Telerik.Reporting.Panel()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.Panel20 = New Telerik.Reporting.Panel()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.detail.Name = "detail"
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox79.Name = "TextBox79"
        Me.PictureBox1.Name = "PictureBox1"
        Me.Shape1.Name = "Shape1"
        Me.Shape2.Name = "Shape2"
        Me.PictureBox2.Name = "PictureBox2"
        Me.PanelModulos.Name = "PanelModulos"
        Me.TextBox78.Name = "TextBox78"
        Me.TableModulos.Name = "TableModulos"
        LayoutSimples.Colunas(Me.TableModulos, {"Numero", "Modulo", "Nota"})
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox82.Name = "TextBox82"
        Me.Panel1.Name = "Panel1"
        Me.Panel2.Name = "Panel2"
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox25.Name = "TextBox25"
        Me.Panel3.Name = "Panel3"
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox38.Name = "TextBox38"
        Me.Panel4.Name = "Panel4"
        Me.TextBox39.Name = "TextBox39"
        Me.Panel5.Name = "Panel5"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox43.Name = "TextBox43"
        Me.Panel6.Name = "Panel6"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox53.Name = "TextBox53"
        Me.Panel7.Name = "Panel7"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox52.Name = "TextBox52"
        Me.Panel8.Name = "Panel8"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox51.Name = "TextBox51"
        Me.Panel9.Name = "Panel9"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox50.Name = "TextBox50"
        Me.Panel10.Name = "Panel10"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox49.Name = "TextBox49"
        Me.Panel11.Name = "Panel11"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox48.Name = "TextBox48"
        Me.Panel12.Name = "Panel12"
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox47.Name = "TextBox47"
        Me.Panel13.Name = "Panel13"
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox46.Name = "TextBox46"
        Me.Panel14.Name = "Panel14"
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox45.Name = "TextBox45"
        Me.Panel21.Name = "Panel21"
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox60.Name = "TextBox60"
        Me.Panel22.Name = "Panel22"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox68.Name = "TextBox68"
        Me.Panel15.Name = "Panel15"
        Me.Panel23.Name = "Panel23"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox54.Name = "TextBox54"
        Me.Panel16.Name = "Panel16"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox55.Name = "TextBox55"
        Me.Panel17.Name = "Panel17"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox56.Name = "TextBox56"
        Me.Panel18.Name = "Panel18"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox57.Name = "TextBox57"
        Me.Panel19.Name = "Panel19"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox58.Name = "TextBox58"
        Me.Panel20.Name = "Panel20"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox19.Value = "= Fields.Sc_Disc1"
        Me.TextBox26.Value = "= Fields.Sc_HorasDisc1"
        Me.TextBox53.Value = "= Fields.Sc_CFDisc1"
        Me.TextBox20.Value = "= Fields.Sc_Disc2"
        Me.TextBox27.Value = "= Fields.Sc_HorasDisc2"
        Me.TextBox52.Value = "= Fields.Sc_CFDisc2"
        Me.TextBox21.Value = "= Fields.Sc_Disc3"
        Me.TextBox28.Value = "= Fields.Sc_HorasDisc3"
        Me.TextBox51.Value = "= Fields.Sc_CFDisc3"
        Me.TextBox22.Value = "= Fields.Sc_Disc4"
        Me.TextBox29.Value = "= Fields.Sc_HorasDisc4"
        Me.TextBox50.Value = "= Fields.Sc_CFDisc4"
        Me.TextBox23.Value = "= Fields.Sc_Disc5"
        Me.TextBox30.Value = "= Fields.Sc_HorasDisc5"
        Me.TextBox49.Value = "= Fields.Sc_CFDisc5"
        Me.TextBox24.Value = "= Fields.Sc_Disc6"
        Me.TextBox31.Value = "= Fields.Sc_HorasDisc6"
        Me.TextBox48.Value = "= Fields.Sc_CFDisc6"
        Me.TextBox32.Value = "= Fields.C_Disc1"
        Me.TextBox35.Value = "= Fields.C_HorasDisc1"
        Me.TextBox47.Value = "= Fields.C_CFDisc1"
        Me.TextBox33.Value = "= Fields.C_Disc2"
        Me.TextBox36.Value = "= Fields.C_HorasDisc2"
        Me.TextBox46.Value = "= Fields.C_CFDisc2"
        Me.TextBox34.Value = "= Fields.C_Disc3"
        Me.TextBox37.Value = "= Fields.C_HorasDisc3"
        Me.TextBox45.Value = "= Fields.C_CFDisc3"
        Me.TextBox4.Value = "= Fields.T_Disc1"
        Me.TextBox10.Value = "= Fields.T_HorasDisc1"
        Me.TextBox54.Value = "= Fields.T_CFDisc1"
        Me.TextBox5.Value = "= Fields.T_Disc2"
        Me.TextBox11.Value = "= Fields.T_HorasDisc2"
        Me.TextBox55.Value = "= Fields.T_CFDisc2"
        Me.TextBox6.Value = "= Fields.T_Disc3"
        Me.TextBox12.Value = "= Fields.T_HorasDisc3"
        Me.TextBox56.Value = "= Fields.T_CFDisc3"
        Me.TextBox7.Value = "= Fields.T_Disc4"
        Me.TextBox13.Value = "= Fields.T_HorasDisc4"
        Me.TextBox57.Value = "= Fields.T_CFDisc4"
        Me.TextBox8.Value = "= Fields.T_Disc5"
        Me.TextBox14.Value = "= Fields.T_HorasDisc5"
        Me.TextBox58.Value = "= Fields.T_CFDisc5"
        Me.TextBox9.Value = "= Fields.T_Disc6"
        Me.TextBox15.Value = "= Fields.T_HorasDisc6"
        Me.TextBox59.Value = "= Fields.T_CFDisc6"
        Me.TextBox41.Value = "= Fields.P_Disc1"
        Me.TextBox42.Value = "= Fields.P_HorasDisc1"
        Me.TextBox60.Value = "= Fields.P_CFDisc1"
        Me.TextBox66.Value = "= Fields.P_Disc2"
        Me.TextBox69.Value = "= Fields.P_HorasDisc2"
        Me.TextBox68.Value = "= Fields.P_CFDisc2"
        Me.PictureBox1.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemEscola"))
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.ImagemRodape"))
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox3, Me.TextBox1, Me.TextBox83, Me.TextBox44, Me.TextBox40, Me.TextBox18, Me.TextBox17, Me.TextBox16, Me.TextBox65, Me.TextBox64, Me.TextBox63, Me.TextBox62, Me.TextBox85, Me.TextBox84, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox75, Me.TextBox76, Me.TextBox79, Me.PictureBox1, Me.Shape1, Me.Shape2, Me.PictureBox2, Me.PanelModulos, Me.TextBox78, Me.TableModulos, Me.TextBox81, Me.TextBox88, Me.TextBox80, Me.TextBox87, Me.TextBox86, Me.TextBox82, Me.Panel1, Me.Panel2, Me.TextBox73, Me.TextBox25, Me.Panel3, Me.TextBox74, Me.TextBox38, Me.Panel4, Me.TextBox39, Me.Panel5, Me.TextBox61, Me.TextBox43, Me.Panel6, Me.TextBox19, Me.TextBox26, Me.TextBox53, Me.Panel7, Me.TextBox20, Me.TextBox27, Me.TextBox52, Me.Panel8, Me.TextBox21, Me.TextBox28, Me.TextBox51, Me.Panel9, Me.TextBox22, Me.TextBox29, Me.TextBox50, Me.Panel10, Me.TextBox23, Me.TextBox30, Me.TextBox49, Me.Panel11, Me.TextBox24, Me.TextBox31, Me.TextBox48, Me.Panel12, Me.TextBox32, Me.TextBox35, Me.TextBox47, Me.Panel13, Me.TextBox33, Me.TextBox36, Me.TextBox46, Me.Panel14, Me.TextBox34, Me.TextBox37, Me.TextBox45, Me.Panel21, Me.TextBox41, Me.TextBox42, Me.TextBox60, Me.Panel22, Me.TextBox66, Me.TextBox69, Me.TextBox68, Me.Panel15, Me.Panel23, Me.TextBox4, Me.TextBox10, Me.TextBox54, Me.Panel16, Me.TextBox5, Me.TextBox11, Me.TextBox55, Me.Panel17, Me.TextBox6, Me.TextBox12, Me.TextBox56, Me.Panel18, Me.TextBox7, Me.TextBox13, Me.TextBox57, Me.Panel19, Me.TextBox8, Me.TextBox14, Me.TextBox58, Me.Panel20, Me.TextBox9, Me.TextBox15, Me.TextBox59, Me.TextBox67, Me.TextBox77})
        LayoutSimples.Campos(Me.detail, GetType(Formula).GetProperties().Where(Function(p) p.PropertyType Is GetType(String) AndAlso Not p.Name.Contains("Disc")).Select(Function(p) p.Name))
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "Relatorio"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
