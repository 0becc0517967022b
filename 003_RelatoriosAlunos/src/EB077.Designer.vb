Namespace Relatorios.Alunos
Partial Class EB077
    Inherits Telerik.Reporting.Report
    
    #Region "Component Designer generated code"
    
    Private Sub InitializeComponent()
        Me.TextBox282 = New Telerik.Reporting.TextBox()
        Me.TextBox283 = New Telerik.Reporting.TextBox()
        Me.TextBox284 = New Telerik.Reporting.TextBox()
        Me.TextBox285 = New Telerik.Reporting.TextBox()
        Me.TextBox286 = New Telerik.Reporting.TextBox()
        Me.TextBox287 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox288 = New Telerik.Reporting.TextBox()
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.TextBox290 = New Telerik.Reporting.TextBox()
        Me.TextBox291 = New Telerik.Reporting.TextBox()
        Me.TextBox292 = New Telerik.Reporting.TextBox()
        Me.TextBox293 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox294 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.TextBox296 = New Telerik.Reporting.TextBox()
        Me.TextBox297 = New Telerik.Reporting.TextBox()
        Me.TextBox298 = New Telerik.Reporting.TextBox()
        Me.TextBox299 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox300 = New Telerik.Reporting.TextBox()
        Me.txtDisc17 = New Telerik.Reporting.TextBox()
        Me.TextBox302 = New Telerik.Reporting.TextBox()
        Me.TextBox303 = New Telerik.Reporting.TextBox()
        Me.TextBox304 = New Telerik.Reporting.TextBox()
        Me.TextBox305 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox306 = New Telerik.Reporting.TextBox()
        Me.txtDisc18 = New Telerik.Reporting.TextBox()
        Me.TextBox308 = New Telerik.Reporting.TextBox()
        Me.TextBox309 = New Telerik.Reporting.TextBox()
        Me.TextBox310 = New Telerik.Reporting.TextBox()
        Me.TextBox311 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox312 = New Telerik.Reporting.TextBox()
        Me.txtDisc19 = New Telerik.Reporting.TextBox()
        Me.TextBox314 = New Telerik.Reporting.TextBox()
        Me.TextBox315 = New Telerik.Reporting.TextBox()
        Me.TextBox316 = New Telerik.Reporting.TextBox()
        Me.TextBox317 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox318 = New Telerik.Reporting.TextBox()
        Me.txtDisc20 = New Telerik.Reporting.TextBox()
        Me.TextBox320 = New Telerik.Reporting.TextBox()
        Me.TextBox321 = New Telerik.Reporting.TextBox()
        Me.TextBox322 = New Telerik.Reporting.TextBox()
        Me.TextBox323 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox324 = New Telerik.Reporting.TextBox()
        Me.txtDisc21 = New Telerik.Reporting.TextBox()
        Me.TextBox338 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox255 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.TextBox241 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox244 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.txtDisc11 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.txtDisc12 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox211 = New Telerik.Reporting.TextBox()
        Me.TextBox212 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox238 = New Telerik.Reporting.TextBox()
        Me.txtDisc13 = New Telerik.Reporting.TextBox()
        Me.TextBox215 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.txtDisc14 = New Telerik.Reporting.TextBox()
        Me.TextBox248 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox234 = New Telerik.Reporting.TextBox()
        Me.TextBox237 = New Telerik.Reporting.TextBox()
        Me.TextBox240 = New Telerik.Reporting.TextBox()
        Me.TextBox242 = New Telerik.Reporting.TextBox()
        Me.TextBox245 = New Telerik.Reporting.TextBox()
        Me.TextBox246 = New Telerik.Reporting.TextBox()
        Me.TextBox247 = New Telerik.Reporting.TextBox()
        Me.TextBox256 = New Telerik.Reporting.TextBox()
        Me.TextBox257 = New Telerik.Reporting.TextBox()
        Me.TextBox258 = New Telerik.Reporting.TextBox()
        Me.TextBox259 = New Telerik.Reporting.TextBox()
        Me.TextBox260 = New Telerik.Reporting.TextBox()
        Me.TextBox273 = New Telerik.Reporting.TextBox()
        Me.TextBox274 = New Telerik.Reporting.TextBox()
        Me.TextBox275 = New Telerik.Reporting.TextBox()
        Me.TextBox276 = New Telerik.Reporting.TextBox()
        Me.TextBox277 = New Telerik.Reporting.TextBox()
        Me.TextBox278 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox254 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox223 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.txtAnoLectivoTurma = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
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
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox232 = New Telerik.Reporting.TextBox()
        Me.TextBox239 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox233 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.txtOrgaoGestao = New Telerik.Reporting.TextBox()
        Me.txtLocalidadeEscola = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox253 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit
        '
        'TextBox282
        '
        Me.TextBox282.Name = "TextBox282"
        Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1!), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421!))
        Me.TextBox282.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox282.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox282.Style.Color = System.Drawing.Color.Navy
        Me.TextBox282.Style.Font.Bold = false
        Me.TextBox282.Style.Font.Name = "Tahoma"
        Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox282.Value = "Nº"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Matric."
        '
        'TextBox283
        '
        Me.TextBox283.Name = "TextBox283"
        Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.100000858306885!), Telerik.Reporting.Drawing.Unit.Cm(0.8999997973442078!))
        Me.TextBox283.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox283.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox283.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox283.Style.Color = System.Drawing.Color.Navy
        Me.TextBox283.Style.Font.Bold = false
        Me.TextBox283.Style.Font.Name = "Tahoma"
        Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox283.Value = "NOME"
        '
        'TextBox284
        '
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.Color = System.Drawing.Color.Navy
        Me.TextBox284.Style.Font.Bold = false
        Me.TextBox284.Style.Font.Name = "Arial"
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox284.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox284.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.Value = "J"
        '
        'TextBox285
        '
        Me.TextBox285.Name = "TextBox285"
        Me.TextBox285.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox285.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox285.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox285.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox285.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox285.Style.Color = System.Drawing.Color.Navy
        Me.TextBox285.Style.Font.Bold = false
        Me.TextBox285.Style.Font.Name = "Arial"
        Me.TextBox285.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox285.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox285.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox285.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox285.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox285.Value = "I"
        '
        'TextBox286
        '
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Bold = false
        Me.TextBox286.Style.Font.Name = "Arial"
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox286.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox286.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.Value = "M"
        '
        'TextBox287
        '
        Me.TextBox287.Name = "TextBox287"
        Me.TextBox287.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox287.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox287.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox287.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox287.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox287.Style.Color = System.Drawing.Color.Navy
        Me.TextBox287.Style.Font.Bold = false
        Me.TextBox287.Style.Font.Name = "Arial"
        Me.TextBox287.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox287.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox287.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox287.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox287.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox287.Value = "D"
        '
        'TextBox101
        '
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox101.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox101.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Bold = false
        Me.TextBox101.Style.Font.Name = "Arial"
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "P"
        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Bold = false
        Me.TextBox288.Style.Font.Name = "Arial"
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox288.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox288.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "TPC"
        '
        'txtDisc15
        '
        Me.txtDisc15.Multiline = false
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633!), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776!))
        Me.txtDisc15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc15.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc15.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc15.Style.Font.Bold = false
        Me.txtDisc15.Style.Font.Name = "Tahoma"
        Me.txtDisc15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.Value = ""
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Bold = false
        Me.TextBox290.Style.Font.Name = "Arial"
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox290.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox290.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.Value = "J"
        '
        'TextBox291
        '
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox291.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox291.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox291.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox291.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox291.Style.Color = System.Drawing.Color.Navy
        Me.TextBox291.Style.Font.Bold = false
        Me.TextBox291.Style.Font.Name = "Arial"
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox291.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox291.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.Value = "I"
        '
        'TextBox292
        '
        Me.TextBox292.Name = "TextBox292"
        Me.TextBox292.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox292.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox292.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox292.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox292.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox292.Style.Color = System.Drawing.Color.Navy
        Me.TextBox292.Style.Font.Bold = false
        Me.TextBox292.Style.Font.Name = "Arial"
        Me.TextBox292.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox292.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox292.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox292.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox292.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox292.Value = "M"
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000003814697266!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox293.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox293.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox293.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox293.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox293.Style.Color = System.Drawing.Color.Navy
        Me.TextBox293.Style.Font.Bold = false
        Me.TextBox293.Style.Font.Name = "Arial"
        Me.TextBox293.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox293.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox293.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox293.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox293.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox293.Value = "D"
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645!))
        Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox103.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox103.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Bold = false
        Me.TextBox103.Style.Font.Name = "Arial"
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox103.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "P"
        '
        'TextBox294
        '
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox294.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox294.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox294.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox294.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox294.Style.Color = System.Drawing.Color.Navy
        Me.TextBox294.Style.Font.Bold = false
        Me.TextBox294.Style.Font.Name = "Arial"
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox294.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox294.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox294.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox294.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox294.Value = "TPC"
        '
        'txtDisc16
        '
        Me.txtDisc16.Multiline = false
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633!), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776!))
        Me.txtDisc16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc16.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc16.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc16.Style.Font.Bold = false
        Me.txtDisc16.Style.Font.Name = "Tahoma"
        Me.txtDisc16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8!)
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16.Value = ""
        '
        'TextBox296
        '
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox296.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox296.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox296.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox296.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox296.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox296.Style.Color = System.Drawing.Color.Navy
        Me.TextBox296.Style.Font.Bold = false
        Me.TextBox296.Style.Font.Name = "Arial"
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox296.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox296.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "J"
        '
        'TextBox297
        '
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000006794929504!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox297.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox297.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox297.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox297.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.Color = System.Drawing.Color.Navy
        Me.TextBox297.Style.Font.Bold = false
        Me.TextBox297.Style.Font.Name = "Arial"
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox297.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox297.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox297.Value = "I"
        '
        'TextBox298
        '
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4599999785423279!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox298.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox298.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox298.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox298.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox298.Style.Color = System.Drawing.Color.Navy
        Me.TextBox298.Style.Font.Bold = false
        Me.TextBox298.Style.Font.Name = "Arial"
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.TextBox298.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox298.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0!)
        Me.TextBox298.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "M"
        '
        'TextBox299
        '
        Me.TextBox299.Name = "TextBox299"
        Me.TextBox299.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027!), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197!))
        Me.TextBox299.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox299.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox299.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox299.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox299.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox299.Style.Color = System.Drawing.Color.Navy
        Me.TextBox299.Style.Font.Bold = false
        Me.TextBox299.Style.Font.Name = "Arial"
        Me.TextBox299.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7!)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
    End Sub
    
    #End Region
End Class
End Namespace
