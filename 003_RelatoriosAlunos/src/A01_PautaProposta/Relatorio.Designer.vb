Namespace Relatorios.Alunos.A01_PautaProposta
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox147 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox154 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.TextBox143 = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.TextBox145 = New Telerik.Reporting.TextBox()
        Me.TextBox146 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.TextBox149 = New Telerik.Reporting.TextBox()
        Me.TextBox150 = New Telerik.Reporting.TextBox()
        Me.TextBox151 = New Telerik.Reporting.TextBox()
        Me.TextBox152 = New Telerik.Reporting.TextBox()
        Me.TextBox153 = New Telerik.Reporting.TextBox()
        Me.TextBox155 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.Table4 = New Telerik.Reporting.Table()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox98
        '
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.99999958276748657R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox98.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox98.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox98.Style.Color = System.Drawing.Color.Navy
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "Nº Matric."
        '
        'TextBox99
        '
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0000014305114746R), Telerik.Reporting.Drawing.Unit.Cm(1R))
        Me.TextBox99.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox99.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox99.Style.Color = System.Drawing.Color.Navy
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "NOME"
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox108.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox108.Style.Color = System.Drawing.Color.Navy
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "FJ"
        '
        'TextBox100
        '
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox100.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox100.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox100.Style.Color = System.Drawing.Color.Navy
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "FI"
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox104.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox104.Style.Color = System.Drawing.Color.Navy
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "CF"
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox106.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "= Fields.Disc1"
        '
        'TextBox14
        '
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "FJ"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "FI"
        '
        'TextBox32
        '
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox32.Style.Color = System.Drawing.Color.Navy
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "CF"
        '
        'TextBox126
        '
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox126.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox126.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.Color = System.Drawing.Color.Navy
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "= Fields.Disc2"
        '
        'TextBox15
        '
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox15.Style.Color = System.Drawing.Color.Navy
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "FJ"
        '
        'TextBox24
        '
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "FI"
        '
        'TextBox33
        '
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "CF"
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox109.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.Color = System.Drawing.Color.Navy
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "= Fields.Disc3"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "FJ"
        '
        'TextBox25
        '
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox25.Style.Color = System.Drawing.Color.Navy
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "FI"
        '
        'TextBox34
        '
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox34.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox34.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox34.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "CF"
        '
        'TextBox118
        '
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox118.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.Color = System.Drawing.Color.Navy
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "= Fields.Disc4"
        '
        'TextBox17
        '
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "FJ"
        '
        'TextBox26
        '
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "FI"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "CF"
        '
        'TextBox133
        '
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox133.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox133.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Color = System.Drawing.Color.Navy
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "= Fields.Disc5"
        '
        'TextBox18
        '
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "FJ"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "FI"
        '
        'TextBox36
        '
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox36.Style.Color = System.Drawing.Color.Navy
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "CF"
        '
        'TextBox140
        '
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox140.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox140.Style.Color = System.Drawing.Color.Navy
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.Value = "= Fields.Disc6"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "FJ"
        '
        'TextBox28
        '
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox28.Style.Color = System.Drawing.Color.Navy
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "FI"
        '
        'TextBox37
        '
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox37.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox37.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox37.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "CF"
        '
        'TextBox147
        '
        Me.TextBox147.Name = "TextBox147"
        Me.TextBox147.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox147.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox147.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox147.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox147.Style.Color = System.Drawing.Color.Navy
        Me.TextBox147.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox147.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox147.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox147.Value = "= Fields.Disc7"
        '
        'TextBox20
        '
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox20.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox20.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.Value = "FJ"
        '
        'TextBox29
        '
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "FI"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.55000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "CF"
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999994039535522R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.Color = System.Drawing.Color.Navy
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
    End Sub
End Class
End Namespace
