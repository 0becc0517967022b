Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
		Me.TextBox37 = New Telerik.Reporting.TextBox()
		Me.TextBox39 = New Telerik.Reporting.TextBox()
		Me.TextBox40 = New Telerik.Reporting.TextBox()
		Me.txtDisc35 = New Telerik.Reporting.TextBox()
		Me.txtDisc36 = New Telerik.Reporting.TextBox()
		Me.txtDisc37 = New Telerik.Reporting.TextBox()
		Me.txtDisc38 = New Telerik.Reporting.TextBox()
		Me.txtDisc39 = New Telerik.Reporting.TextBox()
		Me.txtDisc40 = New Telerik.Reporting.TextBox()
		Me.txtDisc41 = New Telerik.Reporting.TextBox()
		Me.txtDisc42 = New Telerik.Reporting.TextBox()
		Me.txtDisc43 = New Telerik.Reporting.TextBox()
		Me.txtDisc44 = New Telerik.Reporting.TextBox()
		Me.txtDisc45 = New Telerik.Reporting.TextBox()
		Me.txtDisc46 = New Telerik.Reporting.TextBox()
		Me.txtDisc47 = New Telerik.Reporting.TextBox()
		Me.txtDisc48 = New Telerik.Reporting.TextBox()
		Me.txtDisc49 = New Telerik.Reporting.TextBox()
		Me.txtDisc50 = New Telerik.Reporting.TextBox()
		Me.txtDisc51 = New Telerik.Reporting.TextBox()
		Me.TextBox59 = New Telerik.Reporting.TextBox()
		Me.txtRepetentes35a51 = New Telerik.Reporting.TextBox()
		Me.TextBox67 = New Telerik.Reporting.TextBox()
		Me.TextBox125 = New Telerik.Reporting.TextBox()
		Me.TextBox126 = New Telerik.Reporting.TextBox()
		Me.TextBox133 = New Telerik.Reporting.TextBox()
		Me.TextBox163 = New Telerik.Reporting.TextBox()
		Me.TextBox165 = New Telerik.Reporting.TextBox()
		Me.TextBox171 = New Telerik.Reporting.TextBox()
		Me.TextBox172 = New Telerik.Reporting.TextBox()
		Me.TextBox173 = New Telerik.Reporting.TextBox()
		Me.TextBox174 = New Telerik.Reporting.TextBox()
		Me.TextBox175 = New Telerik.Reporting.TextBox()
		Me.TextBox176 = New Telerik.Reporting.TextBox()
		Me.TextBox177 = New Telerik.Reporting.TextBox()
		Me.TextBox178 = New Telerik.Reporting.TextBox()
		Me.TextBox252 = New Telerik.Reporting.TextBox()
		Me.TextBox253 = New Telerik.Reporting.TextBox()
		Me.TextBox254 = New Telerik.Reporting.TextBox()
		Me.TextBox255 = New Telerik.Reporting.TextBox()
		Me.TextBox256 = New Telerik.Reporting.TextBox()
		Me.TextBox257 = New Telerik.Reporting.TextBox()
		Me.TextBox258 = New Telerik.Reporting.TextBox()
		Me.TextBox259 = New Telerik.Reporting.TextBox()
		Me.TextBox260 = New Telerik.Reporting.TextBox()
		Me.TextBox261 = New Telerik.Reporting.TextBox()
		Me.TextBox92 = New Telerik.Reporting.TextBox()
		Me.TextBox106 = New Telerik.Reporting.TextBox()
		Me.TextBox38 = New Telerik.Reporting.TextBox()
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
		Me.TextBox138 = New Telerik.Reporting.TextBox()
		Me.txtRepetentes18a34 = New Telerik.Reporting.TextBox()
		Me.TextBox135 = New Telerik.Reporting.TextBox()
		Me.TextBox229 = New Telerik.Reporting.TextBox()
		Me.TextBox230 = New Telerik.Reporting.TextBox()
		Me.TextBox231 = New Telerik.Reporting.TextBox()
		Me.TextBox232 = New Telerik.Reporting.TextBox()
		Me.TextBox233 = New Telerik.Reporting.TextBox()
		Me.TextBox234 = New Telerik.Reporting.TextBox()
		Me.TextBox235 = New Telerik.Reporting.TextBox()
		Me.TextBox236 = New Telerik.Reporting.TextBox()
		Me.TextBox237 = New Telerik.Reporting.TextBox()
		Me.TextBox238 = New Telerik.Reporting.TextBox()
		Me.TextBox239 = New Telerik.Reporting.TextBox()
		Me.TextBox240 = New Telerik.Reporting.TextBox()
		Me.TextBox241 = New Telerik.Reporting.TextBox()
		Me.TextBox242 = New Telerik.Reporting.TextBox()
		Me.TextBox243 = New Telerik.Reporting.TextBox()
		Me.TextBox244 = New Telerik.Reporting.TextBox()
		Me.TextBox245 = New Telerik.Reporting.TextBox()
		Me.TextBox246 = New Telerik.Reporting.TextBox()
		Me.TextBox247 = New Telerik.Reporting.TextBox()
		Me.TextBox248 = New Telerik.Reporting.TextBox()
		Me.TextBox249 = New Telerik.Reporting.TextBox()
		Me.TextBox250 = New Telerik.Reporting.TextBox()
		Me.TextBox251 = New Telerik.Reporting.TextBox()
		Me.TextBox34 = New Telerik.Reporting.TextBox()
		Me.TextBox35 = New Telerik.Reporting.TextBox()
		Me.TextBox132 = New Telerik.Reporting.TextBox()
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
		Me.txtDisc15 = New Telerik.Reporting.TextBox()
		Me.txtDisc16 = New Telerik.Reporting.TextBox()
		Me.txtDisc17 = New Telerik.Reporting.TextBox()
		Me.TextBox60 = New Telerik.Reporting.TextBox()
		Me.txtRepetentes1a17 = New Telerik.Reporting.TextBox()
		Me.TextBox134 = New Telerik.Reporting.TextBox()
		Me.TextBox179 = New Telerik.Reporting.TextBox()
		Me.TextBox95 = New Telerik.Reporting.TextBox()
		Me.TextBox96 = New Telerik.Reporting.TextBox()
		Me.TextBox108 = New Telerik.Reporting.TextBox()
		Me.TextBox109 = New Telerik.Reporting.TextBox()
		Me.TextBox110 = New Telerik.Reporting.TextBox()
		Me.TextBox111 = New Telerik.Reporting.TextBox()
		Me.TextBox112 = New Telerik.Reporting.TextBox()
		Me.TextBox113 = New Telerik.Reporting.TextBox()
		Me.TextBox114 = New Telerik.Reporting.TextBox()
		Me.TextBox115 = New Telerik.Reporting.TextBox()
		Me.TextBox116 = New Telerik.Reporting.TextBox()
		Me.TextBox118 = New Telerik.Reporting.TextBox()
		Me.TextBox120 = New Telerik.Reporting.TextBox()
		Me.TextBox124 = New Telerik.Reporting.TextBox()
		Me.TextBox122 = New Telerik.Reporting.TextBox()
		Me.TextBox130 = New Telerik.Reporting.TextBox()
		Me.TextBox62 = New Telerik.Reporting.TextBox()
		Me.TextBox128 = New Telerik.Reporting.TextBox()
		Me.TextBox156 = New Telerik.Reporting.TextBox()
		Me.TextBox136 = New Telerik.Reporting.TextBox()
		Me.TextBox140 = New Telerik.Reporting.TextBox()
		Me.TextBox142 = New Telerik.Reporting.TextBox()
		Me.TextBox201 = New Telerik.Reporting.TextBox()
		Me.TextBox202 = New Telerik.Reporting.TextBox()
		Me.TextBox203 = New Telerik.Reporting.TextBox()
		Me.TextBox221 = New Telerik.Reporting.TextBox()
		Me.TextBox204 = New Telerik.Reporting.TextBox()
		Me.TextBox206 = New Telerik.Reporting.TextBox()
		Me.TextBox207 = New Telerik.Reporting.TextBox()
		Me.TextBox208 = New Telerik.Reporting.TextBox()
		Me.TextBox209 = New Telerik.Reporting.TextBox()
		Me.TextBox210 = New Telerik.Reporting.TextBox()
		Me.TextBox211 = New Telerik.Reporting.TextBox()
		Me.TextBox212 = New Telerik.Reporting.TextBox()
		Me.TextBox213 = New Telerik.Reporting.TextBox()
		Me.TextBox214 = New Telerik.Reporting.TextBox()
		Me.TextBox215 = New Telerik.Reporting.TextBox()
		Me.TextBox216 = New Telerik.Reporting.TextBox()
		Me.TextBox144 = New Telerik.Reporting.TextBox()
		Me.TextBox146 = New Telerik.Reporting.TextBox()
		Me.TextBox148 = New Telerik.Reporting.TextBox()
		Me.TextBox150 = New Telerik.Reporting.TextBox()
		Me.TextBox152 = New Telerik.Reporting.TextBox()
		Me.TextBox154 = New Telerik.Reporting.TextBox()
		Me.TextBox159 = New Telerik.Reporting.TextBox()
		Me.FooterDisciplinas35a51 = New Telerik.Reporting.GroupFooterSection()
		Me.tblDisciplinas35a51 = New Telerik.Reporting.Table()
		Me.TextBox4 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc35 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc36 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc37 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc38 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc39 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc40 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc41 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc42 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc43 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc44 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc45 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc46 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc47 = New Telerik.Reporting.TextBox()
		Me.TextBox24 = New Telerik.Reporting.TextBox()
		Me.TextBox25 = New Telerik.Reporting.TextBox()
		Me.TextBox26 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc48 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc49 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc50 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc51 = New Telerik.Reporting.TextBox()
		Me.TextBox32 = New Telerik.Reporting.TextBox()
		Me.TextBox33 = New Telerik.Reporting.TextBox()
		Me.tblTotais35a51 = New Telerik.Reporting.Table()
		Me.TextBox68 = New Telerik.Reporting.TextBox()
		Me.TextBox69 = New Telerik.Reporting.TextBox()
		Me.TextBox70 = New Telerik.Reporting.TextBox()
		Me.TextBox71 = New Telerik.Reporting.TextBox()
		Me.TextBox72 = New Telerik.Reporting.TextBox()
		Me.TextBox73 = New Telerik.Reporting.TextBox()
		Me.TextBox74 = New Telerik.Reporting.TextBox()
		Me.TextBox75 = New Telerik.Reporting.TextBox()
		Me.TextBox76 = New Telerik.Reporting.TextBox()
		Me.TextBox77 = New Telerik.Reporting.TextBox()
		Me.TextBox84 = New Telerik.Reporting.TextBox()
		Me.TextBox86 = New Telerik.Reporting.TextBox()
		Me.TextBox90 = New Telerik.Reporting.TextBox()
		Me.TextBox93 = New Telerik.Reporting.TextBox()
		Me.TextBox97 = New Telerik.Reporting.TextBox()
		Me.TextBox98 = New Telerik.Reporting.TextBox()
		Me.TextBox99 = New Telerik.Reporting.TextBox()
		Me.TextBox100 = New Telerik.Reporting.TextBox()
		Me.TextBox101 = New Telerik.Reporting.TextBox()
		Me.TextBox102 = New Telerik.Reporting.TextBox()
		Me.TextBox103 = New Telerik.Reporting.TextBox()
		Me.TextBox104 = New Telerik.Reporting.TextBox()
		Me.TextBox105 = New Telerik.Reporting.TextBox()
		Me.TextBox262 = New Telerik.Reporting.TextBox()
		Me.HeaderDisciplinas35a51 = New Telerik.Reporting.GroupHeaderSection()
		Me.FooterDisciplinas18a34 = New Telerik.Reporting.GroupFooterSection()
		Me.tblDisciplinas18a34 = New Telerik.Reporting.Table()
		Me.TextBox64 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc18 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc19 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc20 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc21 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc22 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc23 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc24 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc25 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc26 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc27 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc28 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc29 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc30 = New Telerik.Reporting.TextBox()
		Me.TextBox85 = New Telerik.Reporting.TextBox()
		Me.TextBox91 = New Telerik.Reporting.TextBox()
		Me.TextBox137 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc31 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc32 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc33 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc34 = New Telerik.Reporting.TextBox()
		Me.TextBox1 = New Telerik.Reporting.TextBox()
		Me.TextBox3 = New Telerik.Reporting.TextBox()
		Me.TextBox162 = New Telerik.Reporting.TextBox()
		Me.tblTotais18a34 = New Telerik.Reporting.Table()
		Me.TextBox36 = New Telerik.Reporting.TextBox()
		Me.TextBox161 = New Telerik.Reporting.TextBox()
		Me.TextBox166 = New Telerik.Reporting.TextBox()
		Me.TextBox167 = New Telerik.Reporting.TextBox()
		Me.TextBox168 = New Telerik.Reporting.TextBox()
		Me.TextBox169 = New Telerik.Reporting.TextBox()
		Me.TextBox170 = New Telerik.Reporting.TextBox()
		Me.TextBox196 = New Telerik.Reporting.TextBox()
		Me.TextBox197 = New Telerik.Reporting.TextBox()
		Me.TextBox198 = New Telerik.Reporting.TextBox()
		Me.TextBox199 = New Telerik.Reporting.TextBox()
		Me.TextBox205 = New Telerik.Reporting.TextBox()
		Me.TextBox217 = New Telerik.Reporting.TextBox()
		Me.TextBox218 = New Telerik.Reporting.TextBox()
		Me.TextBox219 = New Telerik.Reporting.TextBox()
		Me.TextBox220 = New Telerik.Reporting.TextBox()
		Me.TextBox222 = New Telerik.Reporting.TextBox()
		Me.TextBox223 = New Telerik.Reporting.TextBox()
		Me.TextBox224 = New Telerik.Reporting.TextBox()
		Me.TextBox225 = New Telerik.Reporting.TextBox()
		Me.TextBox226 = New Telerik.Reporting.TextBox()
		Me.TextBox227 = New Telerik.Reporting.TextBox()
		Me.TextBox228 = New Telerik.Reporting.TextBox()
		Me.HeaderDisciplinas18a34 = New Telerik.Reporting.GroupHeaderSection()
		Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
		Me.txtNomeEscola = New Telerik.Reporting.TextBox()
		Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
		Me.Shape1 = New Telerik.Reporting.Shape()
		Me.Shape2 = New Telerik.Reporting.Shape()
		Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
		Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
		Me.detail = New Telerik.Reporting.DetailSection()
		Me.tblDisciplinas1a17 = New Telerik.Reporting.Table()
		Me.TextBox5 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc8 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc9 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc10 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc11 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc12 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc13 = New Telerik.Reporting.TextBox()
		Me.TextBox13 = New Telerik.Reporting.TextBox()
		Me.TextBox14 = New Telerik.Reporting.TextBox()
		Me.TextBox15 = New Telerik.Reporting.TextBox()
		Me.TextBox16 = New Telerik.Reporting.TextBox()
		Me.TextBox17 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc14 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc15 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc16 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc17 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc1 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc2 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc3 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc4 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc5 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc6 = New Telerik.Reporting.TextBox()
		Me.txtRowDisc7 = New Telerik.Reporting.TextBox()
		Me.TextBox107 = New Telerik.Reporting.TextBox()
		Me.tblTotais1a17 = New Telerik.Reporting.Table()
		Me.TextBox78 = New Telerik.Reporting.TextBox()
		Me.TextBox79 = New Telerik.Reporting.TextBox()
		Me.TextBox80 = New Telerik.Reporting.TextBox()
		Me.TextBox81 = New Telerik.Reporting.TextBox()
		Me.TextBox82 = New Telerik.Reporting.TextBox()
		Me.TextBox83 = New Telerik.Reporting.TextBox()
		Me.TextBox87 = New Telerik.Reporting.TextBox()
		Me.TextBox88 = New Telerik.Reporting.TextBox()
		Me.TextBox89 = New Telerik.Reporting.TextBox()
		Me.TextBox94 = New Telerik.Reporting.TextBox()
		Me.TextBox117 = New Telerik.Reporting.TextBox()
		Me.TextBox119 = New Telerik.Reporting.TextBox()
		Me.TextBox121 = New Telerik.Reporting.TextBox()
		Me.TextBox123 = New Telerik.Reporting.TextBox()
		Me.TextBox127 = New Telerik.Reporting.TextBox()
		Me.TextBox129 = New Telerik.Reporting.TextBox()
		Me.TextBox131 = New Telerik.Reporting.TextBox()
		Me.TextBox155 = New Telerik.Reporting.TextBox()
		Me.TextBox157 = New Telerik.Reporting.TextBox()
		Me.TextBox180 = New Telerik.Reporting.TextBox()
		Me.TextBox139 = New Telerik.Reporting.TextBox()
		Me.TextBox141 = New Telerik.Reporting.TextBox()
		Me.TextBox143 = New Telerik.Reporting.TextBox()
		Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
		Me.TextBox56 = New Telerik.Reporting.TextBox()
		Me.txtTelfEscola = New Telerik.Reporting.TextBox()
		Me.txtFaxEscola = New Telerik.Reporting.TextBox()
		Me.txtEmailEscola = New Telerik.Reporting.TextBox()
		Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
		Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
		Me.TextBox66 = New Telerik.Reporting.TextBox()
		Me.TextBox164 = New Telerik.Reporting.TextBox()
		Me.TextBox65 = New Telerik.Reporting.TextBox()
		Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
		Me.TextBox2 = New Telerik.Reporting.TextBox()
		Me.txtAnoLetivoAnoTurma = New Telerik.Reporting.TextBox()
		Me.txtEscola = New Telerik.Reporting.TextBox()
		Me.TextBox27 = New Telerik.Reporting.TextBox()
		Me.txtTituloDocente = New Telerik.Reporting.TextBox()
		Me.txtDT = New Telerik.Reporting.TextBox()
		Me.txtCicloEnsinoDL = New Telerik.Reporting.TextBox()
		Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
		Me.Table5 = New Telerik.Reporting.Table()
		Me.TextBox181 = New Telerik.Reporting.TextBox()
		Me.TextBox182 = New Telerik.Reporting.TextBox()
		Me.TextBox183 = New Telerik.Reporting.TextBox()
		Me.TextBox184 = New Telerik.Reporting.TextBox()
		Me.TextBox185 = New Telerik.Reporting.TextBox()
		Me.TextBox186 = New Telerik.Reporting.TextBox()
		Me.TextBox187 = New Telerik.Reporting.TextBox()
		Me.TextBox188 = New Telerik.Reporting.TextBox()
		Me.TextBox189 = New Telerik.Reporting.TextBox()
		Me.TextBox190 = New Telerik.Reporting.TextBox()
		Me.TextBox191 = New Telerik.Reporting.TextBox()
		Me.TextBox192 = New Telerik.Reporting.TextBox()
		Me.TextBox193 = New Telerik.Reporting.TextBox()
		Me.TextBox194 = New Telerik.Reporting.TextBox()
		Me.TextBox195 = New Telerik.Reporting.TextBox()
		Me.TextBox200 = New Telerik.Reporting.TextBox()
		Me.TextBox145 = New Telerik.Reporting.TextBox()
		Me.TextBox147 = New Telerik.Reporting.TextBox()
		Me.TextBox149 = New Telerik.Reporting.TextBox()
		Me.TextBox151 = New Telerik.Reporting.TextBox()
		Me.TextBox153 = New Telerik.Reporting.TextBox()
		Me.TextBox158 = New Telerik.Reporting.TextBox()
		Me.TextBox160 = New Telerik.Reporting.TextBox()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'TextBox37
		'
		Me.TextBox37.CanGrow = False
		Me.TextBox37.Name = "TextBox37"
		Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.40370929241180420R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox37.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox37.Style.BorderColor.Left = System.Drawing.Color.Silver
		Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox37.Style.Color = System.Drawing.Color.Navy
		Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox37.Value = "Nº MATRIC."
		'
		'TextBox39
		'
		Me.TextBox39.CanGrow = False
		Me.TextBox39.Name = "TextBox39"
		Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.1823830604553223R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox39.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox39.Style.Color = System.Drawing.Color.Navy
		Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
		Me.TextBox39.Value = "NOME"
		'
		'TextBox40
		'
		Me.TextBox40.Angle = 0.0R
		Me.TextBox40.CanGrow = False
		Me.TextBox40.Name = "TextBox40"
		Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.71921563148498535R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.TextBox40.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.White
		Me.TextBox40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.TextBox40.Style.Color = System.Drawing.Color.Navy
		Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.TextBox40.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.TextBox40.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
		'
		'txtDisc35
		'
		Me.txtDisc35.Angle = 0.0R
		Me.txtDisc35.CanGrow = False
		Me.txtDisc35.Name = "txtDisc35"
		Me.txtDisc35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc35.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc35.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc35.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc35.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc35.Value = "=Space(15)"
		'
		'txtDisc36
		'
		Me.txtDisc36.Angle = 0.0R
		Me.txtDisc36.CanGrow = False
		Me.txtDisc36.Name = "txtDisc36"
		Me.txtDisc36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc36.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc36.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc36.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc36.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc36.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc36.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc36.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc36.Value = "=Space(15)"
		'
		'txtDisc37
		'
		Me.txtDisc37.Angle = 0.0R
		Me.txtDisc37.CanGrow = False
		Me.txtDisc37.Name = "txtDisc37"
		Me.txtDisc37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc37.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc37.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc37.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc37.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc37.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc37.Value = "=Space(15)"
		'
		'txtDisc38
		'
		Me.txtDisc38.Angle = 0.0R
		Me.txtDisc38.CanGrow = False
		Me.txtDisc38.Name = "txtDisc38"
		Me.txtDisc38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc38.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc38.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc38.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc38.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc38.Value = "=Space(15)"
		'
		'txtDisc39
		'
		Me.txtDisc39.Angle = 0.0R
		Me.txtDisc39.CanGrow = False
		Me.txtDisc39.Name = "txtDisc39"
		Me.txtDisc39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc39.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc39.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc39.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc39.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc39.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc39.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc39.Value = "=Space(15)"
		'
		'txtDisc40
		'
		Me.txtDisc40.Angle = 0.0R
		Me.txtDisc40.CanGrow = False
		Me.txtDisc40.Name = "txtDisc40"
		Me.txtDisc40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc40.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc40.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc40.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc40.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc40.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc40.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc40.Value = "=Space(15)"
		'
		'txtDisc41
		'
		Me.txtDisc41.Angle = 0.0R
		Me.txtDisc41.CanGrow = False
		Me.txtDisc41.Name = "txtDisc41"
		Me.txtDisc41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc41.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc41.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc41.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc41.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc41.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc41.Value = "=Space(15)"
		'
		'txtDisc42
		'
		Me.txtDisc42.Angle = 0.0R
		Me.txtDisc42.CanGrow = False
		Me.txtDisc42.Name = "txtDisc42"
		Me.txtDisc42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc42.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc42.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc42.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc42.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc42.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc42.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc42.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc42.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc42.Value = "=Space(15)"
		'
		'txtDisc43
		'
		Me.txtDisc43.Angle = 0.0R
		Me.txtDisc43.CanGrow = False
		Me.txtDisc43.Name = "txtDisc43"
		Me.txtDisc43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc43.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc43.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc43.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc43.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc43.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc43.Value = "=Space(15)"
		'
		'txtDisc44
		'
		Me.txtDisc44.Angle = 0.0R
		Me.txtDisc44.CanGrow = False
		Me.txtDisc44.Name = "txtDisc44"
		Me.txtDisc44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc44.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc44.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc44.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc44.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc44.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc44.Value = "=Space(15)"
		'
		'txtDisc45
		'
		Me.txtDisc45.Angle = 0.0R
		Me.txtDisc45.CanGrow = False
		Me.txtDisc45.Name = "txtDisc45"
		Me.txtDisc45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc45.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc45.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc45.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc45.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc45.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc45.Value = "=Space(15)"
		'
		'txtDisc46
		'
		Me.txtDisc46.Angle = 0.0R
		Me.txtDisc46.CanGrow = False
		Me.txtDisc46.Name = "txtDisc46"
		Me.txtDisc46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc46.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc46.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc46.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc46.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc46.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc46.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc46.Value = "=Space(15)"
		'
		'txtDisc47
		'
		Me.txtDisc47.Angle = 0.0R
		Me.txtDisc47.CanGrow = False
		Me.txtDisc47.Name = "txtDisc47"
		Me.txtDisc47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc47.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc47.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc47.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc47.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc47.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
		Me.txtDisc47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc47.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
		Me.txtDisc47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc47.Value = "=Space(15)"
		'
		'txtDisc48
		'
		Me.txtDisc48.CanGrow = False
		Me.txtDisc48.Name = "txtDisc48"
		Me.txtDisc48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc48.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc48.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc48.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc48.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc48.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc48.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc48.Value = "=Space(15)"
		'
		'txtDisc49
		'
		Me.txtDisc49.CanGrow = False
		Me.txtDisc49.Name = "txtDisc49"
		Me.txtDisc49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc49.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc49.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc49.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc49.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc49.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc49.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc49.Value = "=Space(15)"
		'
		'txtDisc50
		'
		Me.txtDisc50.CanGrow = False
		Me.txtDisc50.Name = "txtDisc50"
		Me.txtDisc50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc50.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc50.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc50.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc50.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
		Me.txtDisc50.Style.Color = System.Drawing.Color.Navy
		Me.txtDisc50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
		Me.txtDisc50.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
		Me.txtDisc50.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
		Me.txtDisc50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
		Me.txtDisc50.Value = "=Space(15)"
		'
		'txtDisc51
		'
		Me.txtDisc51.CanGrow = False
		Me.txtDisc51.Name = "txtDisc51"
		Me.txtDisc51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957913160324097R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
		Me.txtDisc51.Style.BackgroundColor = System.Drawing.Color.Silver
		Me.txtDisc51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
		Me.txtDisc51.Style.BorderColor.Default = System.Drawing.Color.White
		Me.txtDisc51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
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
	End Sub
End Class
End Namespace
