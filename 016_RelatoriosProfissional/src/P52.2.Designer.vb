Partial Class P52
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim TableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.Table11 = New Telerik.Reporting.Table()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.txtDisciplina17 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina18 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina19 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina20 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina21 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina22 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina23 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina24 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina25 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina26 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina27 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina28 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina29 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina30 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina31 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina32 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina33 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina34 = New Telerik.Reporting.TextBox()
        Me.Table10 = New Telerik.Reporting.Table()
        Me.Panel12 = New Telerik.Reporting.Panel()
        Me.TextBox247 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina3 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina4 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina5 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina6 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina7 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina8 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina9 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina10 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina11 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina12 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina13 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina14 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina15 = New Telerik.Reporting.TextBox()
        Me.txtDisciplina16 = New Telerik.Reporting.TextBox()
        Me.Table13 = New Telerik.Reporting.Table()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.txtModulo17 = New Telerik.Reporting.TextBox()
        Me.txtModulo18 = New Telerik.Reporting.TextBox()
        Me.txtModulo19 = New Telerik.Reporting.TextBox()
        Me.txtModulo20 = New Telerik.Reporting.TextBox()
        Me.txtModulo21 = New Telerik.Reporting.TextBox()
        Me.txtModulo22 = New Telerik.Reporting.TextBox()
        Me.txtModulo23 = New Telerik.Reporting.TextBox()
        Me.txtModulo24 = New Telerik.Reporting.TextBox()
        Me.txtModulo25 = New Telerik.Reporting.TextBox()
        Me.txtModulo26 = New Telerik.Reporting.TextBox()
        Me.txtModulo27 = New Telerik.Reporting.TextBox()
        Me.txtModulo28 = New Telerik.Reporting.TextBox()
        Me.txtModulo29 = New Telerik.Reporting.TextBox()
        Me.txtModulo30 = New Telerik.Reporting.TextBox()
        Me.txtModulo31 = New Telerik.Reporting.TextBox()
        Me.txtModulo32 = New Telerik.Reporting.TextBox()
        Me.txtModulo33 = New Telerik.Reporting.TextBox()
        Me.txtModulo34 = New Telerik.Reporting.TextBox()
        Me.Table12 = New Telerik.Reporting.Table()
        Me.Panel13 = New Telerik.Reporting.Panel()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.txtModulo3 = New Telerik.Reporting.TextBox()
        Me.txtModulo4 = New Telerik.Reporting.TextBox()
        Me.txtModulo5 = New Telerik.Reporting.TextBox()
        Me.txtModulo6 = New Telerik.Reporting.TextBox()
        Me.txtModulo7 = New Telerik.Reporting.TextBox()
        Me.txtModulo8 = New Telerik.Reporting.TextBox()
        Me.txtModulo9 = New Telerik.Reporting.TextBox()
        Me.txtModulo10 = New Telerik.Reporting.TextBox()
        Me.txtModulo11 = New Telerik.Reporting.TextBox()
        Me.txtModulo12 = New Telerik.Reporting.TextBox()
        Me.txtModulo13 = New Telerik.Reporting.TextBox()
        Me.txtModulo14 = New Telerik.Reporting.TextBox()
        Me.txtModulo15 = New Telerik.Reporting.TextBox()
        Me.txtModulo16 = New Telerik.Reporting.TextBox()
        Me.Table14 = New Telerik.Reporting.Table()
        Me.Panel14 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.txtNotas3 = New Telerik.Reporting.TextBox()
        Me.txtFaltas3 = New Telerik.Reporting.TextBox()
        Me.txtNotas4 = New Telerik.Reporting.TextBox()
        Me.txtFaltas4 = New Telerik.Reporting.TextBox()
        Me.txtNotas5 = New Telerik.Reporting.TextBox()
        Me.txtFaltas5 = New Telerik.Reporting.TextBox()
        Me.txtNotas6 = New Telerik.Reporting.TextBox()
        Me.txtFaltas6 = New Telerik.Reporting.TextBox()
        Me.txtNotas7 = New Telerik.Reporting.TextBox()
        Me.txtFaltas7 = New Telerik.Reporting.TextBox()
        Me.txtNotas8 = New Telerik.Reporting.TextBox()
        Me.txtFaltas8 = New Telerik.Reporting.TextBox()
        Me.txtNotas9 = New Telerik.Reporting.TextBox()
        Me.txtFaltas9 = New Telerik.Reporting.TextBox()
        Me.txtNotas10 = New Telerik.Reporting.TextBox()
        Me.txtFaltas10 = New Telerik.Reporting.TextBox()
        Me.txtNotas11 = New Telerik.Reporting.TextBox()
        Me.txtFaltas11 = New Telerik.Reporting.TextBox()
        Me.txtNotas12 = New Telerik.Reporting.TextBox()
        Me.txtFaltas12 = New Telerik.Reporting.TextBox()
        Me.txtNotas13 = New Telerik.Reporting.TextBox()
        Me.txtFaltas13 = New Telerik.Reporting.TextBox()
        Me.txtNotas14 = New Telerik.Reporting.TextBox()
        Me.txtFaltas14 = New Telerik.Reporting.TextBox()
        Me.txtNotas15 = New Telerik.Reporting.TextBox()
        Me.txtFaltas15 = New Telerik.Reporting.TextBox()
        Me.txtNotas16 = New Telerik.Reporting.TextBox()
        Me.txtFaltas16 = New Telerik.Reporting.TextBox()
        Me.Table15 = New Telerik.Reporting.Table()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtNotas17 = New Telerik.Reporting.TextBox()
        Me.txtFaltas17 = New Telerik.Reporting.TextBox()
        Me.txtNotas18 = New Telerik.Reporting.TextBox()
        Me.txtFaltas18 = New Telerik.Reporting.TextBox()
        Me.txtNotas19 = New Telerik.Reporting.TextBox()
        Me.txtFaltas19 = New Telerik.Reporting.TextBox()
        Me.txtNotas20 = New Telerik.Reporting.TextBox()
        Me.txtFaltas20 = New Telerik.Reporting.TextBox()
        Me.txtNotas21 = New Telerik.Reporting.TextBox()
        Me.txtFaltas21 = New Telerik.Reporting.TextBox()
        Me.txtNotas22 = New Telerik.Reporting.TextBox()
        Me.txtFaltas22 = New Telerik.Reporting.TextBox()
        Me.txtNotas23 = New Telerik.Reporting.TextBox()
        Me.txtFaltas23 = New Telerik.Reporting.TextBox()
        Me.txtNotas24 = New Telerik.Reporting.TextBox()
        Me.txtFaltas24 = New Telerik.Reporting.TextBox()
        Me.txtNotas25 = New Telerik.Reporting.TextBox()
        Me.txtFaltas25 = New Telerik.Reporting.TextBox()
        Me.txtNotas26 = New Telerik.Reporting.TextBox()
        Me.txtFaltas26 = New Telerik.Reporting.TextBox()
        Me.txtNotas27 = New Telerik.Reporting.TextBox()
        Me.txtFaltas27 = New Telerik.Reporting.TextBox()
        Me.txtNotas28 = New Telerik.Reporting.TextBox()
        Me.txtFaltas28 = New Telerik.Reporting.TextBox()
        Me.txtNotas29 = New Telerik.Reporting.TextBox()
        Me.txtFaltas29 = New Telerik.Reporting.TextBox()
        Me.txtNotas30 = New Telerik.Reporting.TextBox()
        Me.txtFaltas30 = New Telerik.Reporting.TextBox()
        Me.txtNotas31 = New Telerik.Reporting.TextBox()
        Me.txtFaltas31 = New Telerik.Reporting.TextBox()
        Me.txtNotas32 = New Telerik.Reporting.TextBox()
        Me.txtFaltas32 = New Telerik.Reporting.TextBox()
        Me.txtNotas33 = New Telerik.Reporting.TextBox()
        Me.txtFaltas33 = New Telerik.Reporting.TextBox()
        Me.txtNotas34 = New Telerik.Reporting.TextBox()
        Me.txtFaltas34 = New Telerik.Reporting.TextBox()
        Me.Panel15 = New Telerik.Reporting.Panel()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.Table16 = New Telerik.Reporting.Table()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.txtPeriodo = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.htmlTurma = New Telerik.Reporting.HtmlTextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.Panel8 = New Telerik.Reporting.Panel()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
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
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.Panel1 = New Telerik.Reporting.Panel()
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
        Me.txtDisc31 = New Telerik.Reporting.TextBox()
        Me.txtDisc32 = New Telerik.Reporting.TextBox()
        Me.txtDisc33 = New Telerik.Reporting.TextBox()
        Me.txtDisc34 = New Telerik.Reporting.TextBox()
        Me.txtDisc35 = New Telerik.Reporting.TextBox()
        Me.txtDisc36 = New Telerik.Reporting.TextBox()
        Me.Table5 = New Telerik.Reporting.Table()
        Me.Panel9 = New Telerik.Reporting.Panel()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.txtMod3 = New Telerik.Reporting.TextBox()
        Me.txtMod4 = New Telerik.Reporting.TextBox()
        Me.txtMod5 = New Telerik.Reporting.TextBox()
        Me.txtMod6 = New Telerik.Reporting.TextBox()
        Me.txtMod7 = New Telerik.Reporting.TextBox()
        Me.txtMod8 = New Telerik.Reporting.TextBox()
        Me.txtMod9 = New Telerik.Reporting.TextBox()
        Me.txtMod10 = New Telerik.Reporting.TextBox()
        Me.txtMod11 = New Telerik.Reporting.TextBox()
        Me.txtMod12 = New Telerik.Reporting.TextBox()
        Me.txtMod13 = New Telerik.Reporting.TextBox()
        Me.txtMod14 = New Telerik.Reporting.TextBox()
        Me.txtMod15 = New Telerik.Reporting.TextBox()
        Me.txtMod16 = New Telerik.Reporting.TextBox()
        Me.Table6 = New Telerik.Reporting.Table()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtMod17 = New Telerik.Reporting.TextBox()
        Me.txtMod18 = New Telerik.Reporting.TextBox()
        Me.txtMod19 = New Telerik.Reporting.TextBox()
        Me.txtMod20 = New Telerik.Reporting.TextBox()
        Me.txtMod21 = New Telerik.Reporting.TextBox()
        Me.txtMod22 = New Telerik.Reporting.TextBox()
        Me.txtMod23 = New Telerik.Reporting.TextBox()
        Me.txtMod24 = New Telerik.Reporting.TextBox()
        Me.txtMod25 = New Telerik.Reporting.TextBox()
        Me.txtMod26 = New Telerik.Reporting.TextBox()
        Me.txtMod27 = New Telerik.Reporting.TextBox()
        Me.txtMod28 = New Telerik.Reporting.TextBox()
        Me.txtMod29 = New Telerik.Reporting.TextBox()
        Me.txtMod30 = New Telerik.Reporting.TextBox()
        Me.txtMod31 = New Telerik.Reporting.TextBox()
        Me.txtMod32 = New Telerik.Reporting.TextBox()
        Me.txtMod33 = New Telerik.Reporting.TextBox()
        Me.txtMod34 = New Telerik.Reporting.TextBox()
        Me.txtMod35 = New Telerik.Reporting.TextBox()
        Me.txtMod36 = New Telerik.Reporting.TextBox()
        Me.Table8 = New Telerik.Reporting.Table()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtNota17 = New Telerik.Reporting.TextBox()
        Me.txtFalta17 = New Telerik.Reporting.TextBox()
        Me.txtNota18 = New Telerik.Reporting.TextBox()
        Me.txtFalta18 = New Telerik.Reporting.TextBox()
        Me.txtNota19 = New Telerik.Reporting.TextBox()
        Me.txtFalta19 = New Telerik.Reporting.TextBox()
        Me.txtNota20 = New Telerik.Reporting.TextBox()
        Me.txtFalta20 = New Telerik.Reporting.TextBox()
        Me.txtNota21 = New Telerik.Reporting.TextBox()
        Me.txtFalta21 = New Telerik.Reporting.TextBox()
        Me.txtNota22 = New Telerik.Reporting.TextBox()
        Me.txtFalta22 = New Telerik.Reporting.TextBox()
        Me.txtNota23 = New Telerik.Reporting.TextBox()
        Me.txtFalta23 = New Telerik.Reporting.TextBox()
        Me.txtNota24 = New Telerik.Reporting.TextBox()
        Me.txtFalta24 = New Telerik.Reporting.TextBox()
        Me.txtNota25 = New Telerik.Reporting.TextBox()
        Me.txtFalta25 = New Telerik.Reporting.TextBox()
        Me.txtNota26 = New Telerik.Reporting.TextBox()
        Me.txtFalta26 = New Telerik.Reporting.TextBox()
        Me.txtNota27 = New Telerik.Reporting.TextBox()
        Me.txtFalta27 = New Telerik.Reporting.TextBox()
        Me.txtNota28 = New Telerik.Reporting.TextBox()
        Me.txtFalta28 = New Telerik.Reporting.TextBox()
        Me.txtNota29 = New Telerik.Reporting.TextBox()
        Me.txtFalta29 = New Telerik.Reporting.TextBox()
        Me.txtNota30 = New Telerik.Reporting.TextBox()
        Me.txtFalta30 = New Telerik.Reporting.TextBox()
        Me.txtNota31 = New Telerik.Reporting.TextBox()
        Me.txtFalta31 = New Telerik.Reporting.TextBox()
        Me.txtNota32 = New Telerik.Reporting.TextBox()
        Me.txtFalta32 = New Telerik.Reporting.TextBox()
        Me.txtNota33 = New Telerik.Reporting.TextBox()
        Me.txtFalta33 = New Telerik.Reporting.TextBox()
        Me.txtNota34 = New Telerik.Reporting.TextBox()
        Me.txtFalta34 = New Telerik.Reporting.TextBox()
        Me.txtNota35 = New Telerik.Reporting.TextBox()
        Me.txtFalta35 = New Telerik.Reporting.TextBox()
        Me.txtNota36 = New Telerik.Reporting.TextBox()
        Me.txtFalta36 = New Telerik.Reporting.TextBox()
        Me.Table7 = New Telerik.Reporting.Table()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.HtmlTextBox5 = New Telerik.Reporting.HtmlTextBox()
        Me.txtNota3 = New Telerik.Reporting.TextBox()
        Me.txtFalta3 = New Telerik.Reporting.TextBox()
        Me.txtNota4 = New Telerik.Reporting.TextBox()
        Me.txtFalta4 = New Telerik.Reporting.TextBox()
        Me.txtNota5 = New Telerik.Reporting.TextBox()
        Me.txtFalta5 = New Telerik.Reporting.TextBox()
        Me.txtNota6 = New Telerik.Reporting.TextBox()
        Me.txtFalta6 = New Telerik.Reporting.TextBox()
        Me.txtNota7 = New Telerik.Reporting.TextBox()
        Me.txtFalta7 = New Telerik.Reporting.TextBox()
        Me.txtNota8 = New Telerik.Reporting.TextBox()
        Me.txtFalta8 = New Telerik.Reporting.TextBox()
        Me.txtNota9 = New Telerik.Reporting.TextBox()
        Me.txtFalta9 = New Telerik.Reporting.TextBox()
        Me.txtNota10 = New Telerik.Reporting.TextBox()
        Me.txtFalta10 = New Telerik.Reporting.TextBox()
        Me.txtNota11 = New Telerik.Reporting.TextBox()
        Me.txtFalta11 = New Telerik.Reporting.TextBox()
        Me.txtNota12 = New Telerik.Reporting.TextBox()
        Me.txtFalta12 = New Telerik.Reporting.TextBox()
        Me.txtNota13 = New Telerik.Reporting.TextBox()
        Me.txtFalta13 = New Telerik.Reporting.TextBox()
        Me.txtNota14 = New Telerik.Reporting.TextBox()
        Me.txtFalta14 = New Telerik.Reporting.TextBox()
        Me.txtNota15 = New Telerik.Reporting.TextBox()
        Me.txtFalta15 = New Telerik.Reporting.TextBox()
        Me.txtNota16 = New Telerik.Reporting.TextBox()
        Me.txtFalta16 = New Telerik.Reporting.TextBox()
        Me.Panel11 = New Telerik.Reporting.Panel()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.HtmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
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
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.Table9 = New Telerik.Reporting.Table()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox385 = New Telerik.Reporting.TextBox()
        Me.txtTituloDT = New Telerik.Reporting.TextBox()
        Me.TextBox388 = New Telerik.Reporting.TextBox()
        Me.TextBox389 = New Telerik.Reporting.TextBox()
        Me.txtSecretario = New Telerik.Reporting.TextBox()
        Me.txtCargoDireccao = New Telerik.Reporting.TextBox()
        Me.TextBox392 = New Telerik.Reporting.TextBox()
        Me.TextBox393 = New Telerik.Reporting.TextBox()
        Me.txtLocalidadeEscola = New Telerik.Reporting.TextBox()
        Me.txtNomeDT = New Telerik.Reporting.TextBox()
        Me.txtNomeSecretario = New Telerik.Reporting.TextBox()
        Me.txtNomeDireccao = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0008015632629395R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel7, Me.Table11, Me.Table10, Me.Table13, Me.Table12, Me.Table14, Me.Table15, Me.Panel15})
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7})
        Me.Panel7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.000202178955078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999696969985962R), Telerik.Reporting.Drawing.Unit.Cm(1.5006011724472046R))
        '
        'TextBox7
        '
        Me.TextBox7.Docking = Telerik.Reporting.DockingStyle.Fill
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.999696969985962R), Telerik.Reporting.Drawing.Unit.Cm(1.5006011724472046R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Averbamento"
        '
        'Table11
        '
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table11.Body.SetCellContent(0, 0, Me.Panel6)
        TableGroup1.Name = "tableGroup"
        Me.Table11.ColumnGroups.Add(TableGroup1)
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel6})
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.999898910522461R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.Table11.Name = "Table11"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table11.RowGroups.Add(detailTableGroup1)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDisciplina17, Me.txtDisciplina18, Me.txtDisciplina19, Me.txtDisciplina20, Me.txtDisciplina21, Me.txtDisciplina22, Me.txtDisciplina23, Me.txtDisciplina24, Me.txtDisciplina25, Me.txtDisciplina26, Me.txtDisciplina27, Me.txtDisciplina28, Me.txtDisciplina29, Me.txtDisciplina30, Me.txtDisciplina31, Me.txtDisciplina32, Me.txtDisciplina33, Me.txtDisciplina34})
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Panel6.Style.Visible = True
        '
        'txtDisciplina17
        '
        Me.txtDisciplina17.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina17.Name = "txtDisciplina17"
        Me.txtDisciplina17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina17.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina17.Style.Font.Bold = True
        Me.txtDisciplina17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina18
        '
        Me.txtDisciplina18.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina18.Name = "txtDisciplina18"
        Me.txtDisciplina18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina18.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina18.Style.Font.Bold = True
        Me.txtDisciplina18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina19
        '
        Me.txtDisciplina19.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina19.Name = "txtDisciplina19"
        Me.txtDisciplina19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina19.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina19.Style.Font.Bold = True
        Me.txtDisciplina19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina20
        '
        Me.txtDisciplina20.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina20.Name = "txtDisciplina20"
        Me.txtDisciplina20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina20.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina20.Style.Font.Bold = True
        Me.txtDisciplina20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina21
        '
        Me.txtDisciplina21.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina21.Name = "txtDisciplina21"
        Me.txtDisciplina21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina21.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina21.Style.Font.Bold = True
        Me.txtDisciplina21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina22
        '
        Me.txtDisciplina22.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina22.Name = "txtDisciplina22"
        Me.txtDisciplina22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina22.Style.Font.Bold = True
        Me.txtDisciplina22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina23
        '
        Me.txtDisciplina23.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina23.Name = "txtDisciplina23"
        Me.txtDisciplina23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina23.Style.Font.Bold = True
        Me.txtDisciplina23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina24
        '
        Me.txtDisciplina24.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina24.Name = "txtDisciplina24"
        Me.txtDisciplina24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina24.Style.Font.Bold = True
        Me.txtDisciplina24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina25
        '
        Me.txtDisciplina25.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina25.Name = "txtDisciplina25"
        Me.txtDisciplina25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina25.Style.Font.Bold = True
        Me.txtDisciplina25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina26
        '
        Me.txtDisciplina26.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina26.Name = "txtDisciplina26"
        Me.txtDisciplina26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina26.Style.Font.Bold = True
        Me.txtDisciplina26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina27
        '
        Me.txtDisciplina27.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina27.Name = "txtDisciplina27"
        Me.txtDisciplina27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina27.Style.Font.Bold = True
        Me.txtDisciplina27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina28
        '
        Me.txtDisciplina28.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina28.Name = "txtDisciplina28"
        Me.txtDisciplina28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.txtDisciplina28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina28.Style.Font.Bold = True
        Me.txtDisciplina28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina29
        '
        Me.txtDisciplina29.Docking = Telerik.Reporting.DockingStyle.Left
        Me.txtDisciplina29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtDisciplina29.Name = "txtDisciplina29"
        Me.txtDisciplina29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtDisciplina29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisciplina29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisciplina29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisciplina29.Style.Font.Bold = True
        Me.txtDisciplina29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisciplina29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisciplina29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtDisciplina30
        '
        Me.txtDisciplina30.Docking = Telerik.Reporting.DockingStyle.Left
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()
        InitializeComponentPart13()
        InitializeComponentPart14()
        InitializeComponentPart15()
        InitializeComponentPart16()
        InitializeComponentPart17()
    End Sub
End Class
