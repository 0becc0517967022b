Namespace Relatorios.Alunos.SEC007
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Required method for telerik Reporting designer support
    ''' - do not modify
    ''' (the contents of this method can be generated
    ''' using the telerik Reporting designer)
    ''' </summary>
    Private Sub InitializeComponent()
        Me.TextBox92 = New Telerik.Reporting.TextBox
        Me.TextBox106 = New Telerik.Reporting.TextBox
        Me.TextBox28 = New Telerik.Reporting.TextBox
        Me.TextBox133 = New Telerik.Reporting.TextBox
        Me.TextBox105 = New Telerik.Reporting.TextBox
        Me.TextBox104 = New Telerik.Reporting.TextBox
        Me.TextBox102 = New Telerik.Reporting.TextBox
        Me.TextBox103 = New Telerik.Reporting.TextBox
        Me.TextBox98 = New Telerik.Reporting.TextBox
        Me.TextBox99 = New Telerik.Reporting.TextBox
        Me.TextBox101 = New Telerik.Reporting.TextBox
        Me.TextBox100 = New Telerik.Reporting.TextBox
        Me.TextBox93 = New Telerik.Reporting.TextBox
        Me.TextBox97 = New Telerik.Reporting.TextBox
        Me.TextBox61 = New Telerik.Reporting.TextBox
        Me.TextBox126 = New Telerik.Reporting.TextBox
        Me.TextBox175 = New Telerik.Reporting.TextBox
        Me.TextBox177 = New Telerik.Reporting.TextBox
        Me.TextBox124 = New Telerik.Reporting.TextBox
        Me.TextBox63 = New Telerik.Reporting.TextBox
        Me.TextBox150 = New Telerik.Reporting.TextBox
        Me.TextBox135 = New Telerik.Reporting.TextBox
        Me.TextBox201 = New Telerik.Reporting.TextBox
        Me.TextBox202 = New Telerik.Reporting.TextBox
        Me.TextBox203 = New Telerik.Reporting.TextBox
        Me.TextBox221 = New Telerik.Reporting.TextBox
        Me.TextBox204 = New Telerik.Reporting.TextBox
        Me.TextBox206 = New Telerik.Reporting.TextBox
        Me.TextBox207 = New Telerik.Reporting.TextBox
        Me.TextBox208 = New Telerik.Reporting.TextBox
        Me.TextBox209 = New Telerik.Reporting.TextBox
        Me.TextBox210 = New Telerik.Reporting.TextBox
        Me.TextBox211 = New Telerik.Reporting.TextBox
        Me.TextBox212 = New Telerik.Reporting.TextBox
        Me.TextBox213 = New Telerik.Reporting.TextBox
        Me.TextBox214 = New Telerik.Reporting.TextBox
        Me.TextBox215 = New Telerik.Reporting.TextBox
        Me.TextBox216 = New Telerik.Reporting.TextBox
        Me.TextBox144 = New Telerik.Reporting.TextBox
        Me.TextBox148 = New Telerik.Reporting.TextBox
        Me.TextBox152 = New Telerik.Reporting.TextBox
        Me.TextBox154 = New Telerik.Reporting.TextBox
        Me.TextBox159 = New Telerik.Reporting.TextBox
        Me.TextBox37 = New Telerik.Reporting.TextBox
        Me.TextBox38 = New Telerik.Reporting.TextBox
        Me.TextBox132 = New Telerik.Reporting.TextBox
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox139 = New Telerik.Reporting.TextBox
        Me.TextBox140 = New Telerik.Reporting.TextBox
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.TextBox45 = New Telerik.Reporting.TextBox
        Me.TextBox141 = New Telerik.Reporting.TextBox
        Me.TextBox47 = New Telerik.Reporting.TextBox
        Me.TextBox48 = New Telerik.Reporting.TextBox
        Me.TextBox51 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.TextBox40 = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.TextBox46 = New Telerik.Reporting.TextBox
        Me.TextBox36 = New Telerik.Reporting.TextBox
        Me.TextBox49 = New Telerik.Reporting.TextBox
        Me.TextBox146 = New Telerik.Reporting.TextBox
        Me.TextBox134 = New Telerik.Reporting.TextBox
        Me.TextBox179 = New Telerik.Reporting.TextBox
        Me.TextBox95 = New Telerik.Reporting.TextBox
        Me.TextBox96 = New Telerik.Reporting.TextBox
        Me.TextBox108 = New Telerik.Reporting.TextBox
        Me.TextBox109 = New Telerik.Reporting.TextBox
        Me.TextBox110 = New Telerik.Reporting.TextBox
        Me.TextBox111 = New Telerik.Reporting.TextBox
        Me.TextBox112 = New Telerik.Reporting.TextBox
        Me.TextBox113 = New Telerik.Reporting.TextBox
        Me.TextBox114 = New Telerik.Reporting.TextBox
        Me.TextBox115 = New Telerik.Reporting.TextBox
        Me.TextBox116 = New Telerik.Reporting.TextBox
        Me.TextBox118 = New Telerik.Reporting.TextBox
        Me.TextBox120 = New Telerik.Reporting.TextBox
        Me.TextBox27 = New Telerik.Reporting.TextBox
        Me.TextBox122 = New Telerik.Reporting.TextBox
        Me.TextBox130 = New Telerik.Reporting.TextBox
        Me.TextBox62 = New Telerik.Reporting.TextBox
        Me.TextBox128 = New Telerik.Reporting.TextBox
        Me.TextBox156 = New Telerik.Reporting.TextBox
        Me.TextBox142 = New Telerik.Reporting.TextBox
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.Table2 = New Telerik.Reporting.Table
        Me.TextBox64 = New Telerik.Reporting.TextBox
        Me.TextBox66 = New Telerik.Reporting.TextBox
        Me.TextBox67 = New Telerik.Reporting.TextBox
        Me.TextBox68 = New Telerik.Reporting.TextBox
        Me.TextBox69 = New Telerik.Reporting.TextBox
        Me.TextBox70 = New Telerik.Reporting.TextBox
        Me.TextBox71 = New Telerik.Reporting.TextBox
        Me.TextBox72 = New Telerik.Reporting.TextBox
        Me.TextBox73 = New Telerik.Reporting.TextBox
        Me.TextBox74 = New Telerik.Reporting.TextBox
        Me.TextBox75 = New Telerik.Reporting.TextBox
        Me.TextBox76 = New Telerik.Reporting.TextBox
        Me.TextBox77 = New Telerik.Reporting.TextBox
        Me.TextBox84 = New Telerik.Reporting.TextBox
        Me.TextBox85 = New Telerik.Reporting.TextBox
        Me.TextBox86 = New Telerik.Reporting.TextBox
        Me.TextBox90 = New Telerik.Reporting.TextBox
        Me.TextBox91 = New Telerik.Reporting.TextBox
        Me.TextBox137 = New Telerik.Reporting.TextBox
        Me.TextBox176 = New Telerik.Reporting.TextBox
        Me.TextBox178 = New Telerik.Reporting.TextBox
        Me.TextBox147 = New Telerik.Reporting.TextBox
        Me.Table5 = New Telerik.Reporting.Table
        Me.TextBox181 = New Telerik.Reporting.TextBox
        Me.TextBox182 = New Telerik.Reporting.TextBox
        Me.TextBox183 = New Telerik.Reporting.TextBox
        Me.TextBox184 = New Telerik.Reporting.TextBox
        Me.TextBox185 = New Telerik.Reporting.TextBox
        Me.TextBox186 = New Telerik.Reporting.TextBox
        Me.TextBox187 = New Telerik.Reporting.TextBox
        Me.TextBox188 = New Telerik.Reporting.TextBox
        Me.TextBox189 = New Telerik.Reporting.TextBox
        Me.TextBox190 = New Telerik.Reporting.TextBox
        Me.TextBox191 = New Telerik.Reporting.TextBox
        Me.TextBox192 = New Telerik.Reporting.TextBox
        Me.TextBox193 = New Telerik.Reporting.TextBox
        Me.TextBox194 = New Telerik.Reporting.TextBox
        Me.TextBox195 = New Telerik.Reporting.TextBox
        Me.TextBox200 = New Telerik.Reporting.TextBox
        Me.TextBox145 = New Telerik.Reporting.TextBox
        Me.TextBox149 = New Telerik.Reporting.TextBox
        Me.TextBox153 = New Telerik.Reporting.TextBox
        Me.TextBox158 = New Telerik.Reporting.TextBox
        Me.TextBox160 = New Telerik.Reporting.TextBox
        Me.TextBox65 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table1 = New Telerik.Reporting.Table
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox12 = New Telerik.Reporting.TextBox
        Me.TextBox15 = New Telerik.Reporting.TextBox
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.TextBox18 = New Telerik.Reporting.TextBox
        Me.TextBox19 = New Telerik.Reporting.TextBox
        Me.TextBox20 = New Telerik.Reporting.TextBox
        Me.TextBox21 = New Telerik.Reporting.TextBox
        Me.TextBox22 = New Telerik.Reporting.TextBox
        Me.TextBox23 = New Telerik.Reporting.TextBox
        Me.TextBox24 = New Telerik.Reporting.TextBox
        Me.TextBox25 = New Telerik.Reporting.TextBox
        Me.TextBox26 = New Telerik.Reporting.TextBox
        Me.TextBox29 = New Telerik.Reporting.TextBox
        Me.TextBox30 = New Telerik.Reporting.TextBox
        Me.TextBox31 = New Telerik.Reporting.TextBox
        Me.TextBox32 = New Telerik.Reporting.TextBox
        Me.TextBox33 = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.TextBox35 = New Telerik.Reporting.TextBox
        Me.TextBox125 = New Telerik.Reporting.TextBox
        Me.Table4 = New Telerik.Reporting.Table
        Me.TextBox78 = New Telerik.Reporting.TextBox
        Me.TextBox79 = New Telerik.Reporting.TextBox
        Me.TextBox80 = New Telerik.Reporting.TextBox
        Me.TextBox81 = New Telerik.Reporting.TextBox
        Me.TextBox82 = New Telerik.Reporting.TextBox
        Me.TextBox83 = New Telerik.Reporting.TextBox
        Me.TextBox87 = New Telerik.Reporting.TextBox
        Me.TextBox88 = New Telerik.Reporting.TextBox
        Me.TextBox89 = New Telerik.Reporting.TextBox
        Me.TextBox94 = New Telerik.Reporting.TextBox
        Me.TextBox117 = New Telerik.Reporting.TextBox
        Me.TextBox119 = New Telerik.Reporting.TextBox
        Me.TextBox121 = New Telerik.Reporting.TextBox
        Me.TextBox123 = New Telerik.Reporting.TextBox
        Me.TextBox127 = New Telerik.Reporting.TextBox
        Me.TextBox129 = New Telerik.Reporting.TextBox
        Me.TextBox131 = New Telerik.Reporting.TextBox
        Me.TextBox155 = New Telerik.Reporting.TextBox
        Me.TextBox157 = New Telerik.Reporting.TextBox
        Me.TextBox180 = New Telerik.Reporting.TextBox
        Me.TextBox143 = New Telerik.Reporting.TextBox
        Me.TextBox107 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.TextBox60 = New Telerik.Reporting.TextBox
        Me.TextBox59 = New Telerik.Reporting.TextBox
        Me.TextBox164 = New Telerik.Reporting.TextBox
        Me.TextBox53 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.TextBox136 = New Telerik.Reporting.TextBox
        Me.TextBox58 = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox92
        '
        Me.TextBox92.CanGrow = False
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1), Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946))
        Me.TextBox92.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox92.Style.BorderColor.Left = System.Drawing.Color.LightGray
        Me.TextBox92.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox92.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.StyleName = ""
        Me.TextBox92.Value = "Nº MATR."
        '
        'TextBox106
        '
        Me.TextBox106.CanGrow = False
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.161341667175293), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox106.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.StyleName = ""
        Me.TextBox106.Value = "NOME"
        '
        'TextBox28
        '
        Me.TextBox28.Angle = 0
        Me.TextBox28.CanGrow = False
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox28.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox28.Value = "I" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) &
            "" & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'TextBox133
        '
        Me.TextBox133.Angle = 0
        Me.TextBox133.CanGrow = False
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox133.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox133.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox133.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox133.Value = "= Substr(Fields.NomeDisc16DoCabecalho,0,12)  "
        '
        'TextBox105
        '
        Me.TextBox105.Angle = 0
        Me.TextBox105.CanGrow = False
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox105.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox105.Style.Color = System.Drawing.Color.Navy
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox105.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox105.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox105.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox105.Value = "= Substr(Fields.NomeDisc17DoCabecalho,0,12)  "
        '
        'TextBox104
        '
        Me.TextBox104.Angle = 0
        Me.TextBox104.CanGrow = False
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox104.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox104.Style.Color = System.Drawing.Color.Navy
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox104.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox104.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox104.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox104.Value = "= Substr(Fields.NomeDisc18DoCabecalho,0,12) "
        '
        'TextBox102
        '
        Me.TextBox102.Angle = 0
        Me.TextBox102.CanGrow = False
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox102.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox102.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox102.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox102.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox102.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox102.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox102.Value = "= Substr(Fields.NomeDisc19DoCabecalho,0,12)  "
        '
        'TextBox103
        '
        Me.TextBox103.Angle = 0
        Me.TextBox103.CanGrow = False
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox103.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox103.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox103.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox103.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox103.Value = "= Substr(Fields.NomeDisc20DoCabecalho,0,12)  "
        '
        'TextBox98
        '
        Me.TextBox98.Angle = 0
        Me.TextBox98.CanGrow = False
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox98.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox98.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox98.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox98.Value = "= Substr(Fields.NomeDisc21DoCabecalho,0,12)  "
        '
        'TextBox99
        '
        Me.TextBox99.Angle = 0
        Me.TextBox99.CanGrow = False
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox99.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox99.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox99.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox99.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox99.Value = "= Substr(Fields.NomeDisc22DoCabecalho,0,12)  "
        '
        'TextBox101
        '
        Me.TextBox101.Angle = 0
        Me.TextBox101.CanGrow = False
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox101.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox101.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox101.Style.Color = System.Drawing.Color.Navy
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox101.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox101.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox101.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox101.Value = "= Substr(Fields.NomeDisc23DoCabecalho,0,12)  "
        '
        'TextBox100
        '
        Me.TextBox100.Angle = 0
        Me.TextBox100.CanGrow = False
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox100.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox100.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox100.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox100.Value = "= Substr(Fields.NomeDisc24DoCabecalho,0,12)   "
        '
        'TextBox93
        '
        Me.TextBox93.Angle = 0
        Me.TextBox93.CanGrow = False
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox93.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox93.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox93.Style.Color = System.Drawing.Color.Navy
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox93.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox93.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox93.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox93.Value = "= Substr(  Fields.NomeDisc25DoCabecalho,0,12)  "
        '
        'TextBox97
        '
        Me.TextBox97.Angle = 0
        Me.TextBox97.CanGrow = False
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox97.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox97.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox97.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox97.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox97.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox97.Value = "= Substr(Fields.NomeDisc26DoCabecalho,0,12)   "
        '
        'TextBox61
        '
        Me.TextBox61.Angle = 0
        Me.TextBox61.CanGrow = False
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.Color = System.Drawing.Color.Navy
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox61.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox61.Value = "= Substr( Fields.NomeDisc27DoCabecalho,0,12)   "
        '
        'TextBox126
        '
        Me.TextBox126.Angle = 0
        Me.TextBox126.CanGrow = False
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox126.Style.Color = System.Drawing.Color.Navy
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox126.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.TextBox126.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.TextBox126.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox126.Value = "= Substr(Fields.NomeDisc28DoCabecalho,0,12)  "
        '
        'TextBox175
        '
        Me.TextBox175.CanGrow = False
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox175.Style.Color = System.Drawing.Color.Navy
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox175.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox175.StyleName = ""
        '
        'TextBox177
        '
        Me.TextBox177.CanGrow = False
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox177.Style.Color = System.Drawing.Color.Navy
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox177.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox177.StyleName = ""
        '
        'TextBox124
        '
        Me.TextBox124.Angle = 0
        Me.TextBox124.CanGrow = False
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5013245344161987), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox124.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.Color = System.Drawing.Color.Navy
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox124.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox124.Value = "R" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "."
        '
        'TextBox63
        '
        Me.TextBox63.Angle = 0
        Me.TextBox63.CanGrow = False
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5727636218070984), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox63.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox63.Value = "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'TextBox150
        '
        Me.TextBox150.Name = "TextBox150"
        Me.TextBox150.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6410000324249268), Telerik.Reporting.Drawing.Unit.Cm(1.7999998331069946))
        Me.TextBox150.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox150.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox150.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox150.Style.Color = System.Drawing.Color.Navy
        Me.TextBox150.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox150.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612)
        Me.TextBox150.StyleName = ""
        Me.TextBox150.Value = "N" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E"
        '
        'TextBox135
        '
        Me.TextBox135.CanGrow = False
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.105068564414978), Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Right = System.Drawing.Color.LightGray
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.StyleName = ""
        Me.TextBox135.Value = "Nº PROC."
        '
        'TextBox201
        '
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7716755867004395), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox201.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox201.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox201.Style.Font.Bold = True
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox201.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox201.StyleName = ""
        Me.TextBox201.Value = "Alunos - {Count(Fields.Nome)}             "
        '
        'TextBox202
        '
        Me.TextBox202.Name = "TextBox202"
        Me.TextBox202.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.380136489868164), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox202.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox202.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox202.Style.Color = System.Drawing.Color.Gray
        Me.TextBox202.Style.Font.Bold = False
        Me.TextBox202.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox202.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox202.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox202.Value = "Alunos por Disciplina"
        '
        'TextBox203
        '
        Me.TextBox203.Format = "{0:#.0}"
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.Color = System.Drawing.Color.Black
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox203.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox203.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0)
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox203.Value = "= Avg(CDbl(Fields.Idade))"
        '
        'TextBox221
        '
        Me.TextBox221.Name = "TextBox221"
        Me.TextBox221.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox221.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox221.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox221.Style.Color = System.Drawing.Color.Black
        Me.TextBox221.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox221.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox221.Value = "= Fields.AlunosMatriculadosDisc16"
        '
        'TextBox204
        '
        Me.TextBox204.Name = "TextBox204"
        Me.TextBox204.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.Color = System.Drawing.Color.Black
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7)
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.StyleName = ""
        Me.TextBox204.Value = "= Fields.AlunosMatriculadosDisc17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'For rest of designer code see part2, part3 etc.
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub
End Class
End Namespace
