Partial Class P37
    Inherits Telerik.Reporting.Report

        'NOTE: The following procedure is required by the telerik Reporting Designer
        'It can be modified using the telerik Reporting Designer.  
        'Do not modify it using the code editor.
        Private Sub InitializeComponent()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.TextBox118 = New Telerik.Reporting.TextBox()
            Me.TextBox127 = New Telerik.Reporting.TextBox()
            Me.TextBox283 = New Telerik.Reporting.TextBox()
            Me.TextBox134 = New Telerik.Reporting.TextBox()
            Me.txtDisc1 = New Telerik.Reporting.TextBox()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox5 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox278 = New Telerik.Reporting.TextBox()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.txtDisc2 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox189 = New Telerik.Reporting.TextBox()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.txtDisc3 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox282 = New Telerik.Reporting.TextBox()
            Me.TextBox32 = New Telerik.Reporting.TextBox()
            Me.txtDisc4 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox35 = New Telerik.Reporting.TextBox()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.TextBox284 = New Telerik.Reporting.TextBox()
            Me.TextBox41 = New Telerik.Reporting.TextBox()
            Me.txtDisc5 = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox44 = New Telerik.Reporting.TextBox()
            Me.TextBox47 = New Telerik.Reporting.TextBox()
            Me.TextBox197 = New Telerik.Reporting.TextBox()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.txtDisc6 = New Telerik.Reporting.TextBox()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.TextBox53 = New Telerik.Reporting.TextBox()
            Me.TextBox56 = New Telerik.Reporting.TextBox()
            Me.TextBox279 = New Telerik.Reporting.TextBox()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.txtDisc7 = New Telerik.Reporting.TextBox()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.TextBox285 = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.txtDisc8 = New Telerik.Reporting.TextBox()
            Me.TextBox55 = New Telerik.Reporting.TextBox()
            Me.TextBox71 = New Telerik.Reporting.TextBox()
            Me.TextBox74 = New Telerik.Reporting.TextBox()
            Me.TextBox286 = New Telerik.Reporting.TextBox()
            Me.TextBox77 = New Telerik.Reporting.TextBox()
            Me.txtDisc9 = New Telerik.Reporting.TextBox()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            Me.TextBox80 = New Telerik.Reporting.TextBox()
            Me.TextBox83 = New Telerik.Reporting.TextBox()
            Me.TextBox287 = New Telerik.Reporting.TextBox()
            Me.TextBox86 = New Telerik.Reporting.TextBox()
            Me.txtDisc10 = New Telerik.Reporting.TextBox()
            Me.TextBox141 = New Telerik.Reporting.TextBox()
            Me.TextBox269 = New Telerik.Reporting.TextBox()
            Me.TextBox270 = New Telerik.Reporting.TextBox()
            Me.TextBox313 = New Telerik.Reporting.TextBox()
            Me.TextBox271 = New Telerik.Reporting.TextBox()
            Me.TextBox272 = New Telerik.Reporting.TextBox()
            Me.TextBox133 = New Telerik.Reporting.TextBox()
            Me.TextBox187 = New Telerik.Reporting.TextBox()
            Me.TextBox190 = New Telerik.Reporting.TextBox()
            Me.TextBox191 = New Telerik.Reporting.TextBox()
            Me.TextBox192 = New Telerik.Reporting.TextBox()
            Me.TextBox193 = New Telerik.Reporting.TextBox()
            Me.TextBox194 = New Telerik.Reporting.TextBox()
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
            Me.TextBox209 = New Telerik.Reporting.TextBox()
            Me.TextBox210 = New Telerik.Reporting.TextBox()
            Me.TextBox211 = New Telerik.Reporting.TextBox()
            Me.TextBox212 = New Telerik.Reporting.TextBox()
            Me.TextBox213 = New Telerik.Reporting.TextBox()
            Me.TextBox214 = New Telerik.Reporting.TextBox()
            Me.TextBox215 = New Telerik.Reporting.TextBox()
            Me.TextBox216 = New Telerik.Reporting.TextBox()
            Me.TextBox217 = New Telerik.Reporting.TextBox()
            Me.TextBox218 = New Telerik.Reporting.TextBox()
            Me.TextBox219 = New Telerik.Reporting.TextBox()
            Me.TextBox220 = New Telerik.Reporting.TextBox()
            Me.TextBox221 = New Telerik.Reporting.TextBox()
            Me.TextBox222 = New Telerik.Reporting.TextBox()
            Me.TextBox223 = New Telerik.Reporting.TextBox()
            Me.TextBox224 = New Telerik.Reporting.TextBox()
            Me.TextBox225 = New Telerik.Reporting.TextBox()
            Me.TextBox226 = New Telerik.Reporting.TextBox()
            Me.TextBox227 = New Telerik.Reporting.TextBox()
            Me.TextBox228 = New Telerik.Reporting.TextBox()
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
            Me.TextBox262 = New Telerik.Reporting.TextBox()
            Me.TextBox263 = New Telerik.Reporting.TextBox()
            Me.TextBox264 = New Telerik.Reporting.TextBox()
            Me.TextBox265 = New Telerik.Reporting.TextBox()
            Me.TextBox266 = New Telerik.Reporting.TextBox()
            Me.TextBox267 = New Telerik.Reporting.TextBox()
            Me.TextBox268 = New Telerik.Reporting.TextBox()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
            Me.Shape1 = New Telerik.Reporting.Shape()
            Me.txtNomeEscola = New Telerik.Reporting.TextBox()
            Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
            Me.txtNomeCursoAnoInicioFim = New Telerik.Reporting.TextBox()
            Me.Shape2 = New Telerik.Reporting.Shape()
            Me.txtTitulo = New Telerik.Reporting.TextBox()
            Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
            Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
            Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
            Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
            Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
            Me.txtNomeTurma = New Telerik.Reporting.HtmlTextBox()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.Table1 = New Telerik.Reporting.Table()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.TextBox139 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox393 = New Telerik.Reporting.TextBox()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.TextBox40 = New Telerik.Reporting.TextBox()
            Me.TextBox49 = New Telerik.Reporting.TextBox()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.TextBox76 = New Telerik.Reporting.TextBox()
            Me.TextBox130 = New Telerik.Reporting.TextBox()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.TextBox36 = New Telerik.Reporting.TextBox()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.TextBox54 = New Telerik.Reporting.TextBox()
            Me.TextBox63 = New Telerik.Reporting.TextBox()
            Me.TextBox72 = New Telerik.Reporting.TextBox()
            Me.TextBox81 = New Telerik.Reporting.TextBox()
            Me.TextBox135 = New Telerik.Reporting.TextBox()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox48 = New Telerik.Reporting.TextBox()
            Me.TextBox57 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.TextBox75 = New Telerik.Reporting.TextBox()
            Me.TextBox84 = New Telerik.Reporting.TextBox()
            Me.TextBox138 = New Telerik.Reporting.TextBox()
            Me.TextBox39 = New Telerik.Reporting.TextBox()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            Me.TextBox42 = New Telerik.Reporting.TextBox()
            Me.TextBox51 = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.TextBox78 = New Telerik.Reporting.TextBox()
            Me.TextBox87 = New Telerik.Reporting.TextBox()
            Me.TextBox273 = New Telerik.Reporting.TextBox()
            Me.TextBox274 = New Telerik.Reporting.TextBox()
            Me.TextBox275 = New Telerik.Reporting.TextBox()
            Me.TextBox307 = New Telerik.Reporting.TextBox()
            Me.TextBox385 = New Telerik.Reporting.TextBox()
            Me.TextBox386 = New Telerik.Reporting.TextBox()
            Me.TextBox384 = New Telerik.Reporting.TextBox()
            Me.TextBox128 = New Telerik.Reporting.TextBox()
            Me.TextBox129 = New Telerik.Reporting.TextBox()
            Me.TextBox131 = New Telerik.Reporting.TextBox()
            Me.TextBox132 = New Telerik.Reporting.TextBox()
            Me.TextBox314 = New Telerik.Reporting.TextBox()
            Me.TextBox315 = New Telerik.Reporting.TextBox()
            Me.TextBox316 = New Telerik.Reporting.TextBox()
            Me.TextBox317 = New Telerik.Reporting.TextBox()
            Me.TextBox319 = New Telerik.Reporting.TextBox()
            Me.TextBox320 = New Telerik.Reporting.TextBox()
            Me.TextBox321 = New Telerik.Reporting.TextBox()
            Me.TextBox322 = New Telerik.Reporting.TextBox()
            Me.TextBox324 = New Telerik.Reporting.TextBox()
            Me.TextBox325 = New Telerik.Reporting.TextBox()
            Me.TextBox326 = New Telerik.Reporting.TextBox()
            Me.TextBox327 = New Telerik.Reporting.TextBox()
            Me.TextBox329 = New Telerik.Reporting.TextBox()
            Me.TextBox330 = New Telerik.Reporting.TextBox()
            Me.TextBox331 = New Telerik.Reporting.TextBox()
            Me.TextBox332 = New Telerik.Reporting.TextBox()
            Me.TextBox334 = New Telerik.Reporting.TextBox()
            Me.TextBox335 = New Telerik.Reporting.TextBox()
            Me.TextBox336 = New Telerik.Reporting.TextBox()
            Me.TextBox337 = New Telerik.Reporting.TextBox()
            Me.TextBox339 = New Telerik.Reporting.TextBox()
            Me.TextBox340 = New Telerik.Reporting.TextBox()
            Me.TextBox341 = New Telerik.Reporting.TextBox()
            Me.TextBox342 = New Telerik.Reporting.TextBox()
            Me.TextBox344 = New Telerik.Reporting.TextBox()
            Me.TextBox345 = New Telerik.Reporting.TextBox()
            Me.TextBox346 = New Telerik.Reporting.TextBox()
            Me.TextBox347 = New Telerik.Reporting.TextBox()
            Me.TextBox349 = New Telerik.Reporting.TextBox()
            Me.TextBox350 = New Telerik.Reporting.TextBox()
            Me.TextBox351 = New Telerik.Reporting.TextBox()
            Me.TextBox352 = New Telerik.Reporting.TextBox()
            Me.TextBox354 = New Telerik.Reporting.TextBox()
            Me.TextBox355 = New Telerik.Reporting.TextBox()
            Me.TextBox356 = New Telerik.Reporting.TextBox()
            Me.TextBox377 = New Telerik.Reporting.TextBox()
            Me.TextBox380 = New Telerik.Reporting.TextBox()
            Me.TextBox381 = New Telerik.Reporting.TextBox()
            Me.TextBox382 = New Telerik.Reporting.TextBox()
            Me.TextBox125 = New Telerik.Reporting.TextBox()
            Me.TextBox276 = New Telerik.Reporting.TextBox()
            Me.TextBox280 = New Telerik.Reporting.TextBox()
            Me.TextBox291 = New Telerik.Reporting.TextBox()
            Me.TextBox292 = New Telerik.Reporting.TextBox()
            Me.TextBox277 = New Telerik.Reporting.TextBox()
            Me.TextBox281 = New Telerik.Reporting.TextBox()
            Me.TextBox293 = New Telerik.Reporting.TextBox()
            Me.TextBox294 = New Telerik.Reporting.TextBox()
            Me.TextBox295 = New Telerik.Reporting.TextBox()
            Me.TextBox126 = New Telerik.Reporting.TextBox()
            Me.TextBox299 = New Telerik.Reporting.TextBox()
            Me.TextBox300 = New Telerik.Reporting.TextBox()
            Me.TextBox301 = New Telerik.Reporting.TextBox()
            Me.TextBox302 = New Telerik.Reporting.TextBox()
            Me.TextBox303 = New Telerik.Reporting.TextBox()
            Me.TextBox304 = New Telerik.Reporting.TextBox()
            Me.TextBox305 = New Telerik.Reporting.TextBox()
            Me.TextBox306 = New Telerik.Reporting.TextBox()
            Me.TextBox308 = New Telerik.Reporting.TextBox()
            Me.TextBox328 = New Telerik.Reporting.TextBox()
            Me.TextBox318 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
            Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
            Me.txtEmpresa = New Telerik.Reporting.TextBox()
            Me.txtNomeMod = New Telerik.Reporting.TextBox()
            Me.TextBox584 = New Telerik.Reporting.TextBox()
            Me.TextBox195 = New Telerik.Reporting.TextBox()
            Me.TextBox196 = New Telerik.Reporting.TextBox()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
            Me.Table2 = New Telerik.Reporting.Table()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.TextBox43 = New Telerik.Reporting.TextBox()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.TextBox61 = New Telerik.Reporting.TextBox()
            Me.TextBox70 = New Telerik.Reporting.TextBox()
            Me.TextBox79 = New Telerik.Reporting.TextBox()
            Me.TextBox88 = New Telerik.Reporting.TextBox()
            Me.TextBox97 = New Telerik.Reporting.TextBox()
            Me.TextBox106 = New Telerik.Reporting.TextBox()
            Me.TextBox115 = New Telerik.Reporting.TextBox()
            Me.TextBox124 = New Telerik.Reporting.TextBox()
            Me.TextBox136 = New Telerik.Reporting.TextBox()
            Me.TextBox137 = New Telerik.Reporting.TextBox()
            Me.TextBox140 = New Telerik.Reporting.TextBox()
            Me.TextBox142 = New Telerik.Reporting.TextBox()
            Me.TextBox143 = New Telerik.Reporting.TextBox()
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
            Me.TextBox164 = New Telerik.Reporting.TextBox()
            Me.TextBox165 = New Telerik.Reporting.TextBox()
            Me.TextBox166 = New Telerik.Reporting.TextBox()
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
            Me.TextBox178 = New Telerik.Reporting.TextBox()
            Me.TextBox179 = New Telerik.Reporting.TextBox()
            Me.TextBox180 = New Telerik.Reporting.TextBox()
            Me.TextBox181 = New Telerik.Reporting.TextBox()
            Me.TextBox182 = New Telerik.Reporting.TextBox()
            Me.TextBox183 = New Telerik.Reporting.TextBox()
            Me.TextBox184 = New Telerik.Reporting.TextBox()
            Me.TextBox185 = New Telerik.Reporting.TextBox()
            Me.TextBox186 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'TextBox7
            '
            Me.TextBox7.Name = "TextBox7"
            Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.130000114440918R), Telerik.Reporting.Drawing.Unit.Cm(1.3408185243606567R))
            Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox7.Style.Color = System.Drawing.Color.Navy
            Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox7.StyleName = ""
            Me.TextBox7.Value = "NOME"
            '
            'TextBox3
            '
            Me.TextBox3.Name = "TextBox3"
            Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox3.Style.Color = System.Drawing.Color.Green
            Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox3.Value = "1º"
            '
            'TextBox118
            '
            Me.TextBox118.Name = "TextBox118"
            Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox118.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox118.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox118.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox118.Value = "2º"
            '
            'TextBox127
            '
            Me.TextBox127.Name = "TextBox127"
            Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox127.Style.Color = System.Drawing.Color.Navy
            Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox127.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox127.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox127.Value = "3º"
            '
            'TextBox283
            '
            Me.TextBox283.Name = "TextBox283"
            Me.TextBox283.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox283.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox283.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox283.Style.Color = System.Drawing.Color.Black
            Me.TextBox283.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox283.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox283.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox283.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox283.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox283.Value = "4º"
            '
            'TextBox134
            '
            Me.TextBox134.Name = "TextBox134"
            Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox134.Style.Color = System.Drawing.Color.Black
            Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox134.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox134.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox134.Value = "T"
            '
            'txtDisc1
            '
            Me.txtDisc1.Name = "txtDisc1"
            Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.6351314783096313R))
            Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc1.StyleName = ""
            Me.txtDisc1.Value = ""
            '
            'TextBox1
            '
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox1.Style.Color = System.Drawing.Color.Green
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.Value = "1º"
            '
            'TextBox5
            '
            Me.TextBox5.Name = "TextBox5"
            Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox5.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox5.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox5.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox5.Value = "2º"
            '
            'TextBox11
            '
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.Color = System.Drawing.Color.Navy
            Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox11.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox11.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox11.Value = "3º"
            '
            'TextBox278
            '
            Me.TextBox278.Name = "TextBox278"
            Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox278.Style.Color = System.Drawing.Color.Black
            Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox278.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox278.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox278.Value = "4º"
            '
            'TextBox14
            '
            Me.TextBox14.Name = "TextBox14"
            Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox14.Style.Color = System.Drawing.Color.Black
            Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox14.Value = "T"
            '
            'txtDisc2
            '
            Me.txtDisc2.Name = "txtDisc2"
            Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.6351314783096313R))
            Me.txtDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc2.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc2.StyleName = ""
            '
            'TextBox8
            '
            Me.TextBox8.Name = "TextBox8"
            Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox8.Style.Color = System.Drawing.Color.Green
            Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox8.Value = "1º"
            '
            'TextBox20
            '
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.Value = "2º"
            '
            'TextBox23
            '
            Me.TextBox23.Name = "TextBox23"
            Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox23.Style.Color = System.Drawing.Color.Navy
            Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox23.Value = "3º"
            '
            'TextBox189
            '
            Me.TextBox189.Name = "TextBox189"
            Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox189.Style.Color = System.Drawing.Color.Black
            Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox189.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox189.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox189.Value = "4º"
            '
            'TextBox26
            '
            Me.TextBox26.Name = "TextBox26"
            Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox26.Style.Color = System.Drawing.Color.Black
            Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox26.Value = "T"
            '
            'txtDisc3
            '
            Me.txtDisc3.Name = "txtDisc3"
            Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.6351314783096313R))
            Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc3.StyleName = ""
            '
            'TextBox17
            '
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox17.Style.Color = System.Drawing.Color.Green
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Value = "1º"
            '
            'TextBox10
            '
            Me.TextBox10.Name = "TextBox10"
            Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox10.Style.Color = System.Drawing.Color.Maroon
            Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox10.Value = "2º"
            '
            'TextBox22
            '
            Me.TextBox22.Name = "TextBox22"
            Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox22.Style.Color = System.Drawing.Color.Navy
            Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox22.Value = "3º"
            '
            'TextBox282
            '
            Me.TextBox282.Name = "TextBox282"
            Me.TextBox282.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox282.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox282.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox282.Style.Color = System.Drawing.Color.Black
            Me.TextBox282.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox282.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox282.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox282.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox282.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox282.Value = "4º"
            '
            'TextBox32
            '
            Me.TextBox32.Name = "TextBox32"
            Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox32.Style.Color = System.Drawing.Color.Black
            Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox32.Value = "T"
            '
            'txtDisc4
            '
            Me.txtDisc4.Name = "txtDisc4"
            Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6351314783096313R))
            Me.txtDisc4.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.txtDisc4.Style.Color = System.Drawing.Color.Navy
            Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtDisc4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtDisc4.StyleName = ""
            '
            'TextBox19
            '
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Color = System.Drawing.Color.Green
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Value = "1º"
            '
            'TextBox35
            '
            Me.TextBox35.Name = "TextBox35"
            Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R), Telerik.Reporting.Drawing.Unit.Cm(0.7056871056556702R))
            Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Call Me.InitializeComponentPart2()
            Call Me.InitializeComponentPart3()
            Call Me.InitializeComponentPart4()
            Call Me.InitializeComponentPart5()
            Call Me.InitializeComponentPart6()
            Call Me.InitializeComponentPart7()
            Call Me.InitializeComponentPart8()
            Call Me.InitializeComponentPart9()
            Call Me.InitializeComponentPart10()

        End Sub
    End Class
