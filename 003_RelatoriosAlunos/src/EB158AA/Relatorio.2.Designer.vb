Namespace Relatorios.Alunos.EB158AA
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox210 = New Telerik.Reporting.TextBox()
        Me.TextBox213 = New Telerik.Reporting.TextBox()
        Me.TextBox216 = New Telerik.Reporting.TextBox()
        Me.TextBox219 = New Telerik.Reporting.TextBox()
        Me.TextBox222 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtAnoMEs = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox9
        '
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox9.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "N.º" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROC."
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "N.º"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.2970857620239258R), Telerik.Reporting.Drawing.Unit.Cm(0.99999994039535522R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "NOME"
        '
        'TextBox6
        '
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "ANO"
        '
        'TextBox134
        '
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.StyleName = ""
        Me.TextBox134.Value = "1"
        '
        'TextBox136
        '
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox136.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.StyleName = ""
        Me.TextBox136.Value = "2"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox140.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox140.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox140.Style.Color = System.Drawing.Color.Navy
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "3"
        '
        'TextBox142
        '
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox142.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox142.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox142.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox142.Style.Color = System.Drawing.Color.Navy
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.StyleName = ""
        Me.TextBox142.Value = "4"
        '
        'TextBox138
        '
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox138.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox138.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox138.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox138.Style.Color = System.Drawing.Color.Navy
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = "5"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "6"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "7"
        '
        'TextBox156
        '
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox156.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "8"
        '
        'TextBox165
        '
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox165.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox165.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox165.Style.Color = System.Drawing.Color.Navy
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.StyleName = ""
        Me.TextBox165.Value = "9"
        '
        'TextBox174
        '
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox174.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox174.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox174.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox174.Style.Color = System.Drawing.Color.Navy
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.StyleName = ""
        Me.TextBox174.Value = "10"
        '
        'TextBox171
        '
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox171.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox171.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox171.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox171.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox171.Style.Color = System.Drawing.Color.Navy
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.StyleName = ""
        Me.TextBox171.Value = "11"
        '
        'TextBox168
        '
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox168.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox168.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox168.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox168.Style.Color = System.Drawing.Color.Navy
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.StyleName = ""
        Me.TextBox168.Value = "12"
        '
        'TextBox162
        '
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox162.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.StyleName = ""
        Me.TextBox162.Value = "13"
        '
        'TextBox159
        '
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox159.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.StyleName = ""
        Me.TextBox159.Value = "14"
        '
        'TextBox177
        '
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox177.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox177.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox177.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Navy
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.StyleName = ""
        Me.TextBox177.Value = "15"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox186.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox186.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.StyleName = ""
        Me.TextBox186.Value = "16"
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox183.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox183.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox183.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.Color = System.Drawing.Color.Navy
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.StyleName = ""
        Me.TextBox183.Value = "17"
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox180.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox180.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.Color = System.Drawing.Color.Navy
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.StyleName = ""
        Me.TextBox180.Value = "18"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox14.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.StyleName = ""
        Me.TextBox14.Value = "19"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox13.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "20"
        '
        'TextBox198
        '
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox198.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox198.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox198.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.Color = System.Drawing.Color.Navy
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox198.StyleName = ""
        Me.TextBox198.Value = "21"
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox192.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox192.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox192.Style.Color = System.Drawing.Color.Navy
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.StyleName = ""
        Me.TextBox192.Value = "22"
        '
        'TextBox195
        '
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox195.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox195.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox195.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox195.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox195.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox195.Style.Color = System.Drawing.Color.Navy
        Me.TextBox195.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox195.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox195.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox195.StyleName = ""
        Me.TextBox195.Value = "23"
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox201.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox201.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox201.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox201.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.StyleName = ""
        Me.TextBox201.Value = "24"
        '
        'TextBox207
        '
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox207.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox207.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox207.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.Color = System.Drawing.Color.Navy
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox207.StyleName = ""
        Me.TextBox207.Value = "25"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox204.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox204.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox204.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Navy
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.StyleName = ""
        Me.TextBox204.Value = "26"
        '
        'TextBox210
        '
        Me.TextBox210.Name = "TextBox210"
        Me.TextBox210.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox210.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox210.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox210.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox210.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox210.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox210.Style.Color = System.Drawing.Color.Navy
        Me.TextBox210.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox210.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
End Namespace
