Partial Public Class P44
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.txtDisc12 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.txtDisc13 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.txtDisc14 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.txtDisc17 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.txtDisc18 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.txtDisc19 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.txtDisc20 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.txtDisc21 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.txtDisc22 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.txtDisc11 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox217 = New Telerik.Reporting.TextBox()
        Me.TextBox218 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox172
        '
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Color = System.Drawing.Color.Navy
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.StyleName = ""
        Me.TextBox172.Value = "TURMA"
        '
        'TextBox73
        '
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Green
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "FJ"
        '
        'TextBox78
        '
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "FI"
        '
        'TextBox81
        '
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Color = System.Drawing.Color.Black
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "FT"
        '
        'txtDisc12
        '
        Me.txtDisc12.Name = "txtDisc12"
        Me.txtDisc12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc12.StyleName = ""
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.Color = System.Drawing.Color.Green
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "FJ"
        '
        'TextBox174
        '
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "FI"
        '
        'TextBox175
        '
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "FT"
        '
        'txtDisc13
        '
        Me.txtDisc13.Name = "txtDisc13"
        Me.txtDisc13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc13.StyleName = ""
        '
        'TextBox177
        '
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.Color = System.Drawing.Color.Green
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "FJ"
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "FI"
        '
        'TextBox179
        '
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.Color = System.Drawing.Color.Black
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "FT"
        '
        'txtDisc14
        '
        Me.txtDisc14.Name = "txtDisc14"
        Me.txtDisc14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc14.StyleName = ""
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.Color = System.Drawing.Color.Green
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "FJ"
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox182.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox182.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox182.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox182.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox182.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox182.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox182.Value = "FI"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.Color = System.Drawing.Color.Black
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "FT"
        '
        'txtDisc15
        '
        Me.txtDisc15.Name = "txtDisc15"
        Me.txtDisc15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc15.StyleName = ""
        '
        'TextBox181
        '
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox181.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox181.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox181.Style.Color = System.Drawing.Color.Green
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "FJ"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "FI"
        '
        'TextBox187
        '
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.Color = System.Drawing.Color.Black
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "FT"
        '
        'txtDisc16
        '
        Me.txtDisc16.Name = "txtDisc16"
        Me.txtDisc16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2800002098083496R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc16.StyleName = ""
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox184.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.Color = System.Drawing.Color.Green
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "FJ"
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox190.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "FI"
        '
        'TextBox191
        '
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.Color = System.Drawing.Color.Black
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "FT"
        '
        'txtDisc17
        '
        Me.txtDisc17.Name = "txtDisc17"
        Me.txtDisc17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc17.StyleName = ""
        '
        'TextBox185
        '
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Color = System.Drawing.Color.Green
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "FJ"
        '
        'TextBox194
        '
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox194.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox194.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox194.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "FI"
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox195.Style.Color = System.Drawing.Color.Black
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.Value = "FT"
        '
        'txtDisc18
        '
        Me.txtDisc18.Name = "txtDisc18"
        Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc18.StyleName = ""
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox188.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.Color = System.Drawing.Color.Green
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "FJ"
        '
        'TextBox197
        '
        Me.TextBox197.Name = "TextBox197"
        Me.TextBox197.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox197.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox197.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox197.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox197.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox197.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox197.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox197.Value = "FI"
        '
        'TextBox199
        '
        Me.TextBox199.Name = "TextBox199"
        Me.TextBox199.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox199.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox199.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox199.Style.Color = System.Drawing.Color.Black
        Me.TextBox199.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox199.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox199.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox199.Value = "FT"
        '
        'txtDisc19
        '
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2799997329711914R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19.StyleName = ""
        '
        'TextBox189
        '
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.Color = System.Drawing.Color.Green
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "FJ"
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.Value = "FI"
        '
        'TextBox203
        '
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.Color = System.Drawing.Color.Black
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "FT"
        '
        'txtDisc20
        '
        Me.txtDisc20.Name = "txtDisc20"
        Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.txtDisc20.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc20.StyleName = ""
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.Color = System.Drawing.Color.Green
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "FJ"
        '
        'TextBox200
        '
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7600000500679016R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox200.Value = "FI"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub

End Class
