Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas

    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponent()
            Me.TextBox143 = New Telerik.Reporting.TextBox()
            Me.TextBox137 = New Telerik.Reporting.TextBox()
            Me.TextBox20 = New Telerik.Reporting.TextBox()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.TextBox31 = New Telerik.Reporting.TextBox()
            Me.TextBox32 = New Telerik.Reporting.TextBox()
            Me.TextBox33 = New Telerik.Reporting.TextBox()
            Me.TextBox34 = New Telerik.Reporting.TextBox()
            Me.TextBox12 = New Telerik.Reporting.TextBox()
            Me.TextBox11 = New Telerik.Reporting.TextBox()
            Me.TextBox141 = New Telerik.Reporting.TextBox()
            Me.TextBox142 = New Telerik.Reporting.TextBox()
            Me.TextBox145 = New Telerik.Reporting.TextBox()
            Me.TextBox146 = New Telerik.Reporting.TextBox()
            Me.TextBox62 = New Telerik.Reporting.TextBox()
            Me.TextBox149 = New Telerik.Reporting.TextBox()
            Me.TextBox139 = New Telerik.Reporting.TextBox()
            Me.TextBox144 = New Telerik.Reporting.TextBox()
            Me.TextBox150 = New Telerik.Reporting.TextBox()
            Me.TextBox156 = New Telerik.Reporting.TextBox()
            Me.TextBox152 = New Telerik.Reporting.TextBox()
            Me.TextBox157 = New Telerik.Reporting.TextBox()
            Me.TextBox61 = New Telerik.Reporting.TextBox()
            Me.TextBox161 = New Telerik.Reporting.TextBox()
            Me.TextBox154 = New Telerik.Reporting.TextBox()
            Me.TextBox151 = New Telerik.Reporting.TextBox()
            Me.TextBox170 = New Telerik.Reporting.TextBox()
            Me.TextBox168 = New Telerik.Reporting.TextBox()
            Me.TextBox171 = New Telerik.Reporting.TextBox()
            Me.TextBox172 = New Telerik.Reporting.TextBox()
            Me.TextBox43 = New Telerik.Reporting.TextBox()
            Me.TextBox58 = New Telerik.Reporting.TextBox()
            Me.TextBox176 = New Telerik.Reporting.TextBox()
            Me.TextBox167 = New Telerik.Reporting.TextBox()
            Me.TextBox78 = New Telerik.Reporting.TextBox()
            Me.TextBox80 = New Telerik.Reporting.TextBox()
            Me.TextBox82 = New Telerik.Reporting.TextBox()
            Me.TextBox84 = New Telerik.Reporting.TextBox()
            Me.TextBox41 = New Telerik.Reporting.TextBox()
            Me.TextBox52 = New Telerik.Reporting.TextBox()
            Me.TextBox36 = New Telerik.Reporting.TextBox()
            Me.TextBox15 = New Telerik.Reporting.TextBox()
            Me.TextBox13 = New Telerik.Reporting.TextBox()
            Me.TextBox23 = New Telerik.Reporting.TextBox()
            Me.TextBox38 = New Telerik.Reporting.TextBox()
            Me.TextBox42 = New Telerik.Reporting.TextBox()
            Me.TextBox46 = New Telerik.Reporting.TextBox()
            Me.TextBox54 = New Telerik.Reporting.TextBox()
            Me.TextBox10 = New Telerik.Reporting.TextBox()
            Me.TextBox9 = New Telerik.Reporting.TextBox()
            Me.TextBox79 = New Telerik.Reporting.TextBox()
            Me.TextBox81 = New Telerik.Reporting.TextBox()
            Me.TextBox83 = New Telerik.Reporting.TextBox()
            Me.TextBox85 = New Telerik.Reporting.TextBox()
            Me.TextBox29 = New Telerik.Reporting.TextBox()
            Me.TextBox91 = New Telerik.Reporting.TextBox()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.TextBox22 = New Telerik.Reporting.TextBox()
            Me.TextBox8 = New Telerik.Reporting.TextBox()
            Me.TextBox16 = New Telerik.Reporting.TextBox()
            Me.TextBox164 = New Telerik.Reporting.TextBox()
            Me.TextBox165 = New Telerik.Reporting.TextBox()
            Me.TextBox66 = New Telerik.Reporting.TextBox()
            Me.TextBox160 = New Telerik.Reporting.TextBox()
            Me.TextBox178 = New Telerik.Reporting.TextBox()
            Me.TextBox174 = New Telerik.Reporting.TextBox()
            Me.TextBox183 = New Telerik.Reporting.TextBox()
            Me.TextBox184 = New Telerik.Reporting.TextBox()
            Me.TextBox70 = New Telerik.Reporting.TextBox()
            Me.TextBox120 = New Telerik.Reporting.TextBox()
            Me.TextBox159 = New Telerik.Reporting.TextBox()
            Me.TextBox187 = New Telerik.Reporting.TextBox()
            Me.TextBox191 = New Telerik.Reporting.TextBox()
            Me.TextBox192 = New Telerik.Reporting.TextBox()
            Me.TextBox75 = New Telerik.Reporting.TextBox()
            Me.TextBox122 = New Telerik.Reporting.TextBox()
            Me.TextBox179 = New Telerik.Reporting.TextBox()
            Me.TextBox188 = New Telerik.Reporting.TextBox()
            Me.TextBox199 = New Telerik.Reporting.TextBox()
            Me.TextBox200 = New Telerik.Reporting.TextBox()
            Me.TextBox88 = New Telerik.Reporting.TextBox()
            Me.TextBox127 = New Telerik.Reporting.TextBox()
            Me.TextBox180 = New Telerik.Reporting.TextBox()
            Me.TextBox189 = New Telerik.Reporting.TextBox()
            Me.TextBox207 = New Telerik.Reporting.TextBox()
            Me.TextBox208 = New Telerik.Reporting.TextBox()
            Me.TextBox94 = New Telerik.Reporting.TextBox()
            Me.TextBox128 = New Telerik.Reporting.TextBox()
            Me.TextBox182 = New Telerik.Reporting.TextBox()
            Me.TextBox190 = New Telerik.Reporting.TextBox()
            Me.TextBox215 = New Telerik.Reporting.TextBox()
            Me.TextBox216 = New Telerik.Reporting.TextBox()
            Me.TextBox103 = New Telerik.Reporting.TextBox()
            Me.TextBox147 = New Telerik.Reporting.TextBox()
            Me.TextBox185 = New Telerik.Reporting.TextBox()
            Me.TextBox193 = New Telerik.Reporting.TextBox()
            Me.TextBox223 = New Telerik.Reporting.TextBox()
            Me.TextBox224 = New Telerik.Reporting.TextBox()
            Me.TextBox110 = New Telerik.Reporting.TextBox()
            Me.TextBox148 = New Telerik.Reporting.TextBox()
            Me.TextBox186 = New Telerik.Reporting.TextBox()
            Me.TextBox194 = New Telerik.Reporting.TextBox()
            Me.TextBox233 = New Telerik.Reporting.TextBox()
            Me.TextBox234 = New Telerik.Reporting.TextBox()
            Me.TextBox196 = New Telerik.Reporting.TextBox()
            Me.TextBox197 = New Telerik.Reporting.TextBox()
            Me.TextBox202 = New Telerik.Reporting.TextBox()
            Me.TextBox205 = New Telerik.Reporting.TextBox()
            Me.TextBox119 = New Telerik.Reporting.TextBox()
            Me.TextBox201 = New Telerik.Reporting.TextBox()
            Me.TextBox210 = New Telerik.Reporting.TextBox()
            Me.TextBox211 = New Telerik.Reporting.TextBox()
            Me.TextBox214 = New Telerik.Reporting.TextBox()
            Me.TextBox219 = New Telerik.Reporting.TextBox()
            Me.TextBox204 = New Telerik.Reporting.TextBox()
            Me.TextBox213 = New Telerik.Reporting.TextBox()
            Me.TextBox228 = New Telerik.Reporting.TextBox()
            Me.TextBox229 = New Telerik.Reporting.TextBox()
            Me.TextBox230 = New Telerik.Reporting.TextBox()
            Me.TextBox225 = New Telerik.Reporting.TextBox()
            Me.TextBox222 = New Telerik.Reporting.TextBox()
            Me.TextBox218 = New Telerik.Reporting.TextBox()
            Me.TextBox235 = New Telerik.Reporting.TextBox()
            Me.TextBox236 = New Telerik.Reporting.TextBox()
            Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.txtNomeEscola = New Telerik.Reporting.TextBox()
            Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
            Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
            Me.TextBox4 = New Telerik.Reporting.TextBox()
            Me.detail = New Telerik.Reporting.DetailSection()
            Me.Table1 = New Telerik.Reporting.Table()
            Me.TextBox138 = New Telerik.Reporting.TextBox()
            Me.TextBox140 = New Telerik.Reporting.TextBox()
            Me.TextBox155 = New Telerik.Reporting.TextBox()
            Me.TextBox126 = New Telerik.Reporting.TextBox()
            Me.TextBox125 = New Telerik.Reporting.TextBox()
            Me.TextBox124 = New Telerik.Reporting.TextBox()
            Me.TextBox123 = New Telerik.Reporting.TextBox()
            Me.TextBox113 = New Telerik.Reporting.TextBox()
            Me.TextBox114 = New Telerik.Reporting.TextBox()
            Me.TextBox115 = New Telerik.Reporting.TextBox()
            Me.TextBox116 = New Telerik.Reporting.TextBox()
            Me.TextBox118 = New Telerik.Reporting.TextBox()
            Me.TextBox163 = New Telerik.Reporting.TextBox()
            Me.TextBox153 = New Telerik.Reporting.TextBox()
            Me.TextBox158 = New Telerik.Reporting.TextBox()
            Me.TextBox162 = New Telerik.Reporting.TextBox()
            Me.TextBox107 = New Telerik.Reporting.TextBox()
            Me.TextBox166 = New Telerik.Reporting.TextBox()
            Me.TextBox169 = New Telerik.Reporting.TextBox()
            Me.TextBox173 = New Telerik.Reporting.TextBox()
            Me.TextBox177 = New Telerik.Reporting.TextBox()
            Me.TextBox181 = New Telerik.Reporting.TextBox()
            Me.TextBox227 = New Telerik.Reporting.TextBox()
            Me.TextBox231 = New Telerik.Reporting.TextBox()
            Me.TextBox40 = New Telerik.Reporting.TextBox()
            Me.TextBox14 = New Telerik.Reporting.TextBox()
            Me.TextBox24 = New Telerik.Reporting.TextBox()
            Me.TextBox39 = New Telerik.Reporting.TextBox()
            Me.TextBox44 = New Telerik.Reporting.TextBox()
            Me.TextBox45 = New Telerik.Reporting.TextBox()
            Me.TextBox47 = New Telerik.Reporting.TextBox()
            Me.TextBox48 = New Telerik.Reporting.TextBox()
            Me.TextBox49 = New Telerik.Reporting.TextBox()
            Me.TextBox53 = New Telerik.Reporting.TextBox()
            Me.TextBox55 = New Telerik.Reporting.TextBox()
            Me.TextBox56 = New Telerik.Reporting.TextBox()
            Me.TextBox99 = New Telerik.Reporting.TextBox()
            Me.TextBox101 = New Telerik.Reporting.TextBox()
            Me.TextBox105 = New Telerik.Reporting.TextBox()
            Me.TextBox50 = New Telerik.Reporting.TextBox()
            Me.TextBox51 = New Telerik.Reporting.TextBox()
            Me.TextBox57 = New Telerik.Reporting.TextBox()
            Me.TextBox59 = New Telerik.Reporting.TextBox()
            Me.TextBox60 = New Telerik.Reporting.TextBox()
            Me.TextBox63 = New Telerik.Reporting.TextBox()
            Me.TextBox35 = New Telerik.Reporting.TextBox()
            Me.Table3 = New Telerik.Reporting.Table()
            Me.TextBox64 = New Telerik.Reporting.TextBox()
            Me.TextBox65 = New Telerik.Reporting.TextBox()
            Me.TextBox95 = New Telerik.Reporting.TextBox()
            Me.TextBox96 = New Telerik.Reporting.TextBox()
            Me.TextBox175 = New Telerik.Reporting.TextBox()
            Me.TextBox67 = New Telerik.Reporting.TextBox()
            Me.TextBox68 = New Telerik.Reporting.TextBox()
            Me.TextBox69 = New Telerik.Reporting.TextBox()
            Me.TextBox195 = New Telerik.Reporting.TextBox()
            Me.TextBox71 = New Telerik.Reporting.TextBox()
            Me.TextBox76 = New Telerik.Reporting.TextBox()
            Me.TextBox89 = New Telerik.Reporting.TextBox()
            Me.TextBox97 = New Telerik.Reporting.TextBox()
            Me.TextBox104 = New Telerik.Reporting.TextBox()
            Me.TextBox111 = New Telerik.Reporting.TextBox()
            Me.TextBox72 = New Telerik.Reporting.TextBox()
            Me.TextBox77 = New Telerik.Reporting.TextBox()
            Me.TextBox90 = New Telerik.Reporting.TextBox()
            Me.TextBox98 = New Telerik.Reporting.TextBox()
            Me.TextBox106 = New Telerik.Reporting.TextBox()
            Me.TextBox112 = New Telerik.Reporting.TextBox()
            Me.TextBox73 = New Telerik.Reporting.TextBox()
            Me.TextBox86 = New Telerik.Reporting.TextBox()
            Me.TextBox92 = New Telerik.Reporting.TextBox()
            Me.TextBox100 = New Telerik.Reporting.TextBox()
            Me.TextBox108 = New Telerik.Reporting.TextBox()
            Me.TextBox117 = New Telerik.Reporting.TextBox()
            Me.TextBox74 = New Telerik.Reporting.TextBox()
            Me.TextBox87 = New Telerik.Reporting.TextBox()
            Me.TextBox93 = New Telerik.Reporting.TextBox()
            Me.TextBox102 = New Telerik.Reporting.TextBox()
            Me.TextBox109 = New Telerik.Reporting.TextBox()
            Me.TextBox203 = New Telerik.Reporting.TextBox()
            Me.TextBox198 = New Telerik.Reporting.TextBox()
            Me.TextBox206 = New Telerik.Reporting.TextBox()
            Me.TextBox209 = New Telerik.Reporting.TextBox()
            Me.TextBox217 = New Telerik.Reporting.TextBox()
            Me.TextBox212 = New Telerik.Reporting.TextBox()
            Me.TextBox220 = New Telerik.Reporting.TextBox()
            Me.TextBox221 = New Telerik.Reporting.TextBox()
            Me.TextBox237 = New Telerik.Reporting.TextBox()
            Me.TextBox238 = New Telerik.Reporting.TextBox()
            Me.TextBox232 = New Telerik.Reporting.TextBox()
            Me.TextBox226 = New Telerik.Reporting.TextBox()
            Me.TextBox121 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.TextBox130 = New Telerik.Reporting.TextBox()
            Me.TextBox131 = New Telerik.Reporting.TextBox()
            Me.TextBox133 = New Telerik.Reporting.TextBox()
            Me.TextBox134 = New Telerik.Reporting.TextBox()
            Me.TextBox135 = New Telerik.Reporting.TextBox()
            Me.TextBox136 = New Telerik.Reporting.TextBox()
            Me.TextBox132 = New Telerik.Reporting.TextBox()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox3 = New Telerik.Reporting.TextBox()
            Me.TextBox5 = New Telerik.Reporting.TextBox()
            Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
            Me.TextBox7 = New Telerik.Reporting.TextBox()
            Me.TextBox6 = New Telerik.Reporting.TextBox()
            Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
            Me.TextBox129 = New Telerik.Reporting.TextBox()
            Me.Painel_Estatistica = New Telerik.Reporting.Panel()
            Me.Table2 = New Telerik.Reporting.Table()
            Me.TextBox18 = New Telerik.Reporting.TextBox()
            Me.TextBox21 = New Telerik.Reporting.TextBox()
            Me.TextBox26 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.TextBox25 = New Telerik.Reporting.TextBox()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.TextBox28 = New Telerik.Reporting.TextBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'TextBox143
            '
            Me.TextBox143.Name = "TextBox143"
            Me.TextBox143.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0807646512985229R), Telerik.Reporting.Drawing.Unit.Cm(0.89999985694885254R))
            Me.TextBox143.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox143.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox143.Style.BorderColor.Left = System.Drawing.Color.LightGray
            Me.TextBox143.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox143.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox143.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox143.Style.Color = System.Drawing.Color.Navy
            Me.TextBox143.Style.Font.Name = "Arial"
            Me.TextBox143.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox143.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox143.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox143.Value = "Nº Matric."
            '
            'TextBox137
            '
            Me.TextBox137.Name = "TextBox137"
            Me.TextBox137.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6775112152099609R), Telerik.Reporting.Drawing.Unit.Cm(0.89999985694885254R))
            Me.TextBox137.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox137.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox137.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox137.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox137.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox137.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox137.Style.Color = System.Drawing.Color.Navy
            Me.TextBox137.Style.Font.Name = "Arial"
            Me.TextBox137.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox137.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox137.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox137.Value = "NOME"
            '
            'TextBox20
            '
            Me.TextBox20.Name = "TextBox20"
            Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox20.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox20.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox20.Style.Color = System.Drawing.Color.Navy
            Me.TextBox20.Style.Font.Name = "Arial"
            Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox20.Value = "FJ"
            '
            'TextBox30
            '
            Me.TextBox30.Name = "TextBox30"
            Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox30.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox30.Style.Color = System.Drawing.Color.Navy
            Me.TextBox30.Style.Font.Name = "Arial"
            Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.Value = "FI"
            '
            'TextBox31
            '
            Me.TextBox31.Name = "TextBox31"
            Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox31.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox31.Style.Color = System.Drawing.Color.Navy
            Me.TextBox31.Style.Font.Name = "Arial"
            Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox31.Value = "CF"
            '
            'TextBox32
            '
            Me.TextBox32.Name = "TextBox32"
            Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox32.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox32.Style.Color = System.Drawing.Color.Navy
            Me.TextBox32.Style.Font.Name = "Arial"
            Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox32.Value = "CIF"
            '
            'TextBox33
            '
            Me.TextBox33.Name = "TextBox33"
            Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox33.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox33.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox33.Style.Color = System.Drawing.Color.Navy
            Me.TextBox33.Style.Font.Name = "Arial"
            Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox33.Value = "AV"
            '
            'TextBox34
            '
            Me.TextBox34.Name = "TextBox34"
            Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox34.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox34.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox34.Style.Color = System.Drawing.Color.Navy
            Me.TextBox34.Style.Font.Name = "Arial"
            Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox34.Value = "AL"
            '
            'TextBox12
            '
            Me.TextBox12.Name = "TextBox12"
            Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699998617172241R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox12.Style.Color = System.Drawing.Color.Navy
            Me.TextBox12.Style.Font.Name = "Arial"
            Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox12.Value = "= Fields.Disc1"
            '
            'TextBox11
            '
            Me.TextBox11.Name = "TextBox11"
            Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699998617172241R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox11.Style.Color = System.Drawing.Color.Navy
            Me.TextBox11.Style.Font.Name = "Arial"
            Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox11.Value = "= Fields.TipoFormacao1"
            '
            'TextBox141
            '
            Me.TextBox141.Name = "TextBox141"
            Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox141.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox141.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox141.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox141.Style.Color = System.Drawing.Color.Navy
            Me.TextBox141.Style.Font.Name = "Arial"
            Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox141.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox141.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox141.Value = "FJ"
            '
            'TextBox142
            '
            Me.TextBox142.Name = "TextBox142"
            Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox142.Style.Color = System.Drawing.Color.Navy
            Me.TextBox142.Style.Font.Name = "Arial"
            Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox142.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox142.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox142.Value = "FI"
            '
            'TextBox145
            '
            Me.TextBox145.Name = "TextBox145"
            Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox145.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox145.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox145.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox145.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox145.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox145.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox145.Style.Color = System.Drawing.Color.Navy
            Me.TextBox145.Style.Font.Name = "Arial"
            Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox145.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox145.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox145.Value = "CF"
            '
            'TextBox146
            '
            Me.TextBox146.Name = "TextBox146"
            Me.TextBox146.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox146.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox146.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox146.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox146.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox146.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox146.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox146.Style.Color = System.Drawing.Color.Navy
            Me.TextBox146.Style.Font.Name = "Arial"
            Me.TextBox146.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox146.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox146.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox146.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox146.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox146.Value = "CIF"
            '
            'TextBox62
            '
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox62.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox62.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox62.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox62.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox62.Style.Color = System.Drawing.Color.Navy
            Me.TextBox62.Style.Font.Name = "Arial"
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.Value = "AV"
            '
            'TextBox149
            '
            Me.TextBox149.Name = "TextBox149"
            Me.TextBox149.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox149.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox149.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox149.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox149.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox149.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox149.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox149.Style.Color = System.Drawing.Color.Navy
            Me.TextBox149.Style.Font.Name = "Arial"
            Me.TextBox149.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox149.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox149.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox149.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox149.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox149.Value = "AL"
            '
            'TextBox139
            '
            Me.TextBox139.Name = "TextBox139"
            Me.TextBox139.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699998617172241R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox139.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox139.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox139.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox139.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox139.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox139.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox139.Style.Color = System.Drawing.Color.Navy
            Me.TextBox139.Style.Font.Name = "Arial"
            Me.TextBox139.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox139.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox139.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox139.Value = "= Fields.Disc2"
            '
            'TextBox144
            '
            Me.TextBox144.Name = "TextBox144"
            Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.699998617172241R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox144.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox144.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox144.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox144.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox144.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox144.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox144.Style.Color = System.Drawing.Color.Navy
            Me.TextBox144.Style.Font.Name = "Arial"
            Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox144.Value = "= Fields.TipoFormacao2"
            '
            'TextBox150
            '
            Me.TextBox150.Name = "TextBox150"
            Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox150.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox150.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox150.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox150.Style.Color = System.Drawing.Color.Navy
            Me.TextBox150.Style.Font.Name = "Arial"
            Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox150.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox150.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox150.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox150.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox150.Value = "FJ"
            '
            'TextBox156
            '
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox156.Style.Color = System.Drawing.Color.Navy
            Me.TextBox156.Style.Font.Name = "Arial"
            Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox156.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox156.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox156.Value = "FI"
            '
            'TextBox152
            '
            Me.TextBox152.Name = "TextBox152"
            Me.TextBox152.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox152.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox152.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox152.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox152.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox152.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox152.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox152.Style.Color = System.Drawing.Color.Navy
            Me.TextBox152.Style.Font.Name = "Arial"
            Me.TextBox152.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox152.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox152.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox152.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox152.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox152.Value = "CF"
            '
            'TextBox157
            '
            Me.TextBox157.Name = "TextBox157"
            Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox157.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox157.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox157.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox157.Style.Color = System.Drawing.Color.Navy
            Me.TextBox157.Style.Font.Name = "Arial"
            Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox157.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox157.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox157.Value = "CIF"
            '
            'TextBox61
            '
            Me.TextBox61.Name = "TextBox61"
            Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.44999974966049194R), Telerik.Reporting.Drawing.Unit.Cm(0.29999995231628418R))
            Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.LightGray
            Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.White
            Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
            Call Me.InitializeComponentPart2()
            Call Me.InitializeComponentPart3()
            Call Me.InitializeComponentPart4()
            Call Me.InitializeComponentPart5()
            Call Me.InitializeComponentPart6()
            Call Me.InitializeComponentPart7()
            Call Me.InitializeComponentPart8()
            Call Me.InitializeComponentPart9()
            Call Me.InitializeComponentPart10()
            Call Me.InitializeComponentPart11()
            Call Me.InitializeComponentPart12()
        End Sub

    End Class
End Namespace
