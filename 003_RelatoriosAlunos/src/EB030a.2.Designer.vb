Namespace Relatorios.Alunos
Partial Class EB030a
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''- do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    Private Sub InitializeComponent()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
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
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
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
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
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
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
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
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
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
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.txtDiretor2 = New Telerik.Reporting.TextBox()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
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
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.Table4 = New Telerik.Reporting.Table()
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
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Txtdiretor = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoAnoTurma = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.txtDT = New Telerik.Reporting.TextBox()
        Me.txtCicloEnsinoDl = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox86
        '
        Me.TextBox86.CanGrow = False
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999980688095093R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox86.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox86.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox86.Style.Color = System.Drawing.Color.Navy
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "Nº MATRIC."
        '
        'TextBox106
        '
        Me.TextBox106.CanGrow = False
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.510000705718994R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox106.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "NOME"
        '
        'TextBox135
        '
        Me.TextBox135.Angle = 0.0R
        Me.TextBox135.CanGrow = False
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7173141241073608R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox135.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox135.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox135.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'txtDisc18
        '
        Me.txtDisc18.Angle = 0.0R
        Me.txtDisc18.CanGrow = False
        Me.txtDisc18.Name = "txtDisc18"
        Me.txtDisc18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc18.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc18.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc18.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc18.Value = "= Space(15)"
        '
        'txtDisc19
        '
        Me.txtDisc19.Angle = 0.0R
        Me.txtDisc19.CanGrow = False
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc19.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc19.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc19.Value = "= Space(15)"
        '
        'txtDisc20
        '
        Me.txtDisc20.Angle = 0.0R
        Me.txtDisc20.CanGrow = False
        Me.txtDisc20.Name = "txtDisc20"
        Me.txtDisc20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc20.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc20.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc20.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc20.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc20.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc20.Value = "= Space(15)"
        '
        'txtDisc21
        '
        Me.txtDisc21.Angle = 0.0R
        Me.txtDisc21.CanGrow = False
        Me.txtDisc21.Name = "txtDisc21"
        Me.txtDisc21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc21.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc21.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc21.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc21.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc21.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc21.Value = "= Space(15)"
        '
        'txtDisc22
        '
        Me.txtDisc22.Angle = 0.0R
        Me.txtDisc22.CanGrow = False
        Me.txtDisc22.Name = "txtDisc22"
        Me.txtDisc22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc22.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc22.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc22.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc22.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc22.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc22.Value = "= Space(15)"
        '
        'txtDisc23
        '
        Me.txtDisc23.Angle = 0.0R
        Me.txtDisc23.CanGrow = False
        Me.txtDisc23.Name = "txtDisc23"
        Me.txtDisc23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc23.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc23.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc23.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc23.Value = "= Space(15)"
        '
        'txtDisc24
        '
        Me.txtDisc24.Angle = 0.0R
        Me.txtDisc24.CanGrow = False
        Me.txtDisc24.Name = "txtDisc24"
        Me.txtDisc24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc24.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc24.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc24.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc24.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc24.Value = "= Space(15)"
        '
        'txtDisc25
        '
        Me.txtDisc25.Angle = 0.0R
        Me.txtDisc25.CanGrow = False
        Me.txtDisc25.Name = "txtDisc25"
        Me.txtDisc25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc25.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc25.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc25.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc25.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc25.Value = "= Space(15)"
        '
        'txtDisc26
        '
        Me.txtDisc26.Angle = 0.0R
        Me.txtDisc26.CanGrow = False
        Me.txtDisc26.Name = "txtDisc26"
        Me.txtDisc26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc26.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc26.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc26.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc26.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc26.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc26.Value = "= Space(15)"
        '
        'txtDisc27
        '
        Me.txtDisc27.Angle = 0.0R
        Me.txtDisc27.CanGrow = False
        Me.txtDisc27.Name = "txtDisc27"
        Me.txtDisc27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc27.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc27.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc27.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc27.Value = "= Space(15)"
        '
        'txtDisc28
        '
        Me.txtDisc28.Angle = 0.0R
        Me.txtDisc28.CanGrow = False
        Me.txtDisc28.Name = "txtDisc28"
        Me.txtDisc28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc28.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc28.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc28.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc28.Value = "= Space(15)"
        '
        'txtDisc29
        '
        Me.txtDisc29.Angle = 0.0R
        Me.txtDisc29.CanGrow = False
        Me.txtDisc29.Name = "txtDisc29"
        Me.txtDisc29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc29.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc29.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc29.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc29.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc29.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc29.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc29.Value = "= Space(15)"
        '
        'txtDisc30
        '
        Me.txtDisc30.Angle = 0.0R
        Me.txtDisc30.CanGrow = False
        Me.txtDisc30.Name = "txtDisc30"
        Me.txtDisc30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtDisc30.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc30.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.txtDisc30.Style.BorderColor.Default = System.Drawing.Color.White
        Me.txtDisc30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtDisc30.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDisc30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtDisc30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc30.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtDisc30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtDisc30.Value = "= Space(15)"
        '
        'TextBox125
        '
        Me.TextBox125.Angle = 270.0R
        Me.TextBox125.CanGrow = False
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.StyleName = ""
        '
        'TextBox168
        '
        Me.TextBox168.CanGrow = False
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.Color = System.Drawing.Color.Navy
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.StyleName = ""
        '
        'TextBox170
        '
        Me.TextBox170.CanGrow = False
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox170.Style.Color = System.Drawing.Color.Navy
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.StyleName = ""
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = False
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.StyleName = ""
        '
        'TextBox133
        '
        Me.TextBox133.Angle = 0.0R
        Me.TextBox133.CanGrow = False
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox133.Value = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        '
        'TextBox126
        '
        Me.TextBox126.CanGrow = False
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.37055504322052R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox126.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.Color = System.Drawing.Color.Navy
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.StyleName = ""
        Me.TextBox126.Value = "Nº PROC."
        '
        'TextBox167
        '
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8233333826065063R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox167.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox167.Style.Font.Bold = True
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.StyleName = ""
        Me.TextBox167.Value = "Alunos - {Count(Fields.Nome)}             "
        '
        'TextBox173
        '
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.086667537689209R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox173.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox173.Style.Color = System.Drawing.Color.Gray
        Me.TextBox173.Style.Font.Bold = False
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "Alunos por Disciplina"
        '
        'TextBox175
        '
        Me.TextBox175.Format = "{0:N1}"
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7170000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.Color = System.Drawing.Color.Black
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "= MostraIdade"
        '
        'TextBox176
        '
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox176.Style.Color = System.Drawing.Color.Black
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "=  Count(IIf(Fields.Matriculado18 = ""X"", 1, Null))"
        '
        'TextBox177
        '
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Black
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.StyleName = ""
        Me.TextBox177.Value = "=  Count(IIf(Fields.Matriculado19 = ""X"",1, Null))"
        '
        'TextBox178
        '
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        '
        'EB030a
        '
        Me.ReportParameters.Add(New Telerik.Reporting.ReportParameter("ParamTurma", Telerik.Reporting.ReportParameterType.[String], "2°ECA"))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
