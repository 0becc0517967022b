Namespace Relatorios.Alunos.EB012__
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox154 = New Telerik.Reporting.TextBox
        Me.Panel7 = New Telerik.Reporting.Panel
        Me.TextBox155 = New Telerik.Reporting.TextBox
        Me.TextBox161 = New Telerik.Reporting.TextBox
        Me.TextBox162 = New Telerik.Reporting.TextBox
        Me.TextBox163 = New Telerik.Reporting.TextBox
        Me.TextBox164 = New Telerik.Reporting.TextBox
        Me.TextBox165 = New Telerik.Reporting.TextBox
        Me.TextBox166 = New Telerik.Reporting.TextBox
        Me.TextBox167 = New Telerik.Reporting.TextBox
        Me.TextBox168 = New Telerik.Reporting.TextBox
        Me.TextBox169 = New Telerik.Reporting.TextBox
        Me.TextBox170 = New Telerik.Reporting.TextBox
        Me.TextBox171 = New Telerik.Reporting.TextBox
        Me.Panel8 = New Telerik.Reporting.Panel
        Me.TextBox172 = New Telerik.Reporting.TextBox
        Me.TextBox173 = New Telerik.Reporting.TextBox
        Me.TextBox174 = New Telerik.Reporting.TextBox
        Me.TextBox175 = New Telerik.Reporting.TextBox
        Me.TextBox176 = New Telerik.Reporting.TextBox
        Me.TextBox177 = New Telerik.Reporting.TextBox
        Me.TextBox178 = New Telerik.Reporting.TextBox
        Me.TextBox179 = New Telerik.Reporting.TextBox
        Me.TextBox180 = New Telerik.Reporting.TextBox
        Me.TextBox181 = New Telerik.Reporting.TextBox
        Me.TextBox182 = New Telerik.Reporting.TextBox
        Me.TextBox183 = New Telerik.Reporting.TextBox
        Me.Panel9 = New Telerik.Reporting.Panel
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
        Me.Panel10 = New Telerik.Reporting.Panel
        Me.TextBox196 = New Telerik.Reporting.TextBox
        Me.TextBox197 = New Telerik.Reporting.TextBox
        Me.TextBox198 = New Telerik.Reporting.TextBox
        Me.TextBox199 = New Telerik.Reporting.TextBox
        Me.TextBox200 = New Telerik.Reporting.TextBox
        Me.TextBox201 = New Telerik.Reporting.TextBox
        Me.TextBox202 = New Telerik.Reporting.TextBox
        Me.TextBox203 = New Telerik.Reporting.TextBox
        Me.TextBox204 = New Telerik.Reporting.TextBox
        Me.TextBox205 = New Telerik.Reporting.TextBox
        Me.TextBox206 = New Telerik.Reporting.TextBox
        Me.TextBox207 = New Telerik.Reporting.TextBox
        Me.TextBox40 = New Telerik.Reporting.TextBox
        Me.TextBox41 = New Telerik.Reporting.TextBox
        Me.TextBox42 = New Telerik.Reporting.TextBox
        Me.TextBox43 = New Telerik.Reporting.TextBox
        Me.TextBox44 = New Telerik.Reporting.TextBox
        Me.TextBox45 = New Telerik.Reporting.TextBox
        Me.TextBox46 = New Telerik.Reporting.TextBox
        Me.TextBox39 = New Telerik.Reporting.TextBox
        Me.Panel3 = New Telerik.Reporting.Panel
        Me.TextBox33 = New Telerik.Reporting.TextBox
        Me.TextBox35 = New Telerik.Reporting.TextBox
        Me.TextBox47 = New Telerik.Reporting.TextBox
        Me.TextBox34 = New Telerik.Reporting.TextBox
        Me.TextBox36 = New Telerik.Reporting.TextBox
        Me.TextBox38 = New Telerik.Reporting.TextBox
        Me.TextBox51 = New Telerik.Reporting.TextBox
        Me.TextBox55 = New Telerik.Reporting.TextBox
        Me.TextBox59 = New Telerik.Reporting.TextBox
        Me.TextBox62 = New Telerik.Reporting.TextBox
        Me.TextBox64 = New Telerik.Reporting.TextBox
        Me.TextBox67 = New Telerik.Reporting.TextBox
        Me.Panel4 = New Telerik.Reporting.Panel
        Me.TextBox68 = New Telerik.Reporting.TextBox
        Me.TextBox70 = New Telerik.Reporting.TextBox
        Me.TextBox72 = New Telerik.Reporting.TextBox
        Me.TextBox74 = New Telerik.Reporting.TextBox
        Me.TextBox76 = New Telerik.Reporting.TextBox
        Me.TextBox78 = New Telerik.Reporting.TextBox
        Me.TextBox80 = New Telerik.Reporting.TextBox
        Me.TextBox110 = New Telerik.Reporting.TextBox
        Me.TextBox111 = New Telerik.Reporting.TextBox
        Me.TextBox112 = New Telerik.Reporting.TextBox
        Me.TextBox113 = New Telerik.Reporting.TextBox
        Me.TextBox114 = New Telerik.Reporting.TextBox
        Me.Panel5 = New Telerik.Reporting.Panel
        Me.TextBox77 = New Telerik.Reporting.TextBox
        Me.TextBox82 = New Telerik.Reporting.TextBox
        Me.TextBox84 = New Telerik.Reporting.TextBox
        Me.TextBox86 = New Telerik.Reporting.TextBox
        Me.TextBox88 = New Telerik.Reporting.TextBox
        Me.TextBox90 = New Telerik.Reporting.TextBox
        Me.TextBox91 = New Telerik.Reporting.TextBox
        Me.TextBox92 = New Telerik.Reporting.TextBox
        Me.TextBox94 = New Telerik.Reporting.TextBox
        Me.TextBox96 = New Telerik.Reporting.TextBox
        Me.TextBox98 = New Telerik.Reporting.TextBox
        Me.TextBox100 = New Telerik.Reporting.TextBox
        Me.Panel6 = New Telerik.Reporting.Panel
        Me.TextBox102 = New Telerik.Reporting.TextBox
        Me.TextBox104 = New Telerik.Reporting.TextBox
        Me.TextBox106 = New Telerik.Reporting.TextBox
        Me.TextBox108 = New Telerik.Reporting.TextBox
        Me.TextBox109 = New Telerik.Reporting.TextBox
        Me.TextBox116 = New Telerik.Reporting.TextBox
        Me.TextBox117 = New Telerik.Reporting.TextBox
        Me.TextBox118 = New Telerik.Reporting.TextBox
        Me.TextBox119 = New Telerik.Reporting.TextBox
        Me.TextBox121 = New Telerik.Reporting.TextBox
        Me.TextBox122 = New Telerik.Reporting.TextBox
        Me.TextBox123 = New Telerik.Reporting.TextBox
        Me.GroupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.TextBox217 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.GroupFooterSection2 = New Telerik.Reporting.GroupFooterSection
        Me.TextBox216 = New Telerik.Reporting.TextBox
        Me.TextBox215 = New Telerik.Reporting.TextBox
        Me.TextBox214 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection
        Me.GroupFooterSection3 = New Telerik.Reporting.GroupFooterSection
        Me.Table3 = New Telerik.Reporting.Table
        Me.TextBox124 = New Telerik.Reporting.TextBox
        Me.TextBox126 = New Telerik.Reporting.TextBox
        Me.TextBox127 = New Telerik.Reporting.TextBox
        Me.TextBox128 = New Telerik.Reporting.TextBox
        Me.TextBox129 = New Telerik.Reporting.TextBox
        Me.TextBox130 = New Telerik.Reporting.TextBox
        Me.TextBox131 = New Telerik.Reporting.TextBox
        Me.TextBox132 = New Telerik.Reporting.TextBox
        Me.TextBox133 = New Telerik.Reporting.TextBox
        Me.TextBox134 = New Telerik.Reporting.TextBox
        Me.TextBox135 = New Telerik.Reporting.TextBox
        Me.TextBox136 = New Telerik.Reporting.TextBox
        Me.TextBox137 = New Telerik.Reporting.TextBox
        Me.TextBox138 = New Telerik.Reporting.TextBox
        Me.TextBox139 = New Telerik.Reporting.TextBox
        Me.TextBox140 = New Telerik.Reporting.TextBox
        Me.TextBox141 = New Telerik.Reporting.TextBox
        Me.TextBox142 = New Telerik.Reporting.TextBox
        Me.TextBox143 = New Telerik.Reporting.TextBox
        Me.TextBox144 = New Telerik.Reporting.TextBox
        Me.TextBox145 = New Telerik.Reporting.TextBox
        Me.TextBox146 = New Telerik.Reporting.TextBox
        Me.TextBox147 = New Telerik.Reporting.TextBox
        Me.TextBox148 = New Telerik.Reporting.TextBox
        Me.TextBox149 = New Telerik.Reporting.TextBox
        Me.TextBox150 = New Telerik.Reporting.TextBox
        Me.TextBox151 = New Telerik.Reporting.TextBox
        Me.TextBox152 = New Telerik.Reporting.TextBox
        Me.TextBox153 = New Telerik.Reporting.TextBox
        Me.TextBox208 = New Telerik.Reporting.TextBox
        Me.TextBox209 = New Telerik.Reporting.TextBox
        Me.TextBox210 = New Telerik.Reporting.TextBox
        Me.TextBox211 = New Telerik.Reporting.TextBox
        Me.TextBox212 = New Telerik.Reporting.TextBox
        Me.TextBox227 = New Telerik.Reporting.TextBox
        Me.TextBox31 = New Telerik.Reporting.TextBox
        Me.TextBox32 = New Telerik.Reporting.TextBox
        Me.TextBox218 = New Telerik.Reporting.TextBox
        Me.TextBox219 = New Telerik.Reporting.TextBox
        Me.TextBox224 = New Telerik.Reporting.TextBox
        Me.TextBox225 = New Telerik.Reporting.TextBox
        Me.TextBox226 = New Telerik.Reporting.TextBox
        Me.TextBox30 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection
        Me.GroupFooterSection4 = New Telerik.Reporting.GroupFooterSection
        Me.TextBox213 = New Telerik.Reporting.TextBox
        Me.GroupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.Shape2 = New Telerik.Reporting.Shape
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table1 = New Telerik.Reporting.Table
        Me.TextBox48 = New Telerik.Reporting.TextBox
        Me.TextBox50 = New Telerik.Reporting.TextBox
        Me.TextBox52 = New Telerik.Reporting.TextBox
        Me.TextBox54 = New Telerik.Reporting.TextBox
        Me.TextBox56 = New Telerik.Reporting.TextBox
        Me.TextBox58 = New Telerik.Reporting.TextBox
        Me.TextBox60 = New Telerik.Reporting.TextBox
        Me.Table2 = New Telerik.Reporting.Table
        Me.TextBox37 = New Telerik.Reporting.TextBox
        Me.TextBox49 = New Telerik.Reporting.TextBox
        Me.TextBox53 = New Telerik.Reporting.TextBox
        Me.TextBox57 = New Telerik.Reporting.TextBox
        Me.TextBox61 = New Telerik.Reporting.TextBox
        Me.TextBox63 = New Telerik.Reporting.TextBox
        Me.TextBox65 = New Telerik.Reporting.TextBox
        Me.TextBox66 = New Telerik.Reporting.TextBox
        Me.TextBox93 = New Telerik.Reporting.TextBox
        Me.TextBox95 = New Telerik.Reporting.TextBox
        Me.TextBox115 = New Telerik.Reporting.TextBox
        Me.TextBox69 = New Telerik.Reporting.TextBox
        Me.TextBox71 = New Telerik.Reporting.TextBox
        Me.TextBox73 = New Telerik.Reporting.TextBox
        Me.TextBox75 = New Telerik.Reporting.TextBox
        Me.TextBox79 = New Telerik.Reporting.TextBox
        Me.TextBox120 = New Telerik.Reporting.TextBox
        Me.TextBox83 = New Telerik.Reporting.TextBox
        Me.TextBox85 = New Telerik.Reporting.TextBox
        Me.TextBox87 = New Telerik.Reporting.TextBox
        Me.TextBox89 = New Telerik.Reporting.TextBox
        Me.TextBox125 = New Telerik.Reporting.TextBox
        Me.TextBox97 = New Telerik.Reporting.TextBox
        Me.TextBox99 = New Telerik.Reporting.TextBox
        Me.TextBox101 = New Telerik.Reporting.TextBox
        Me.TextBox103 = New Telerik.Reporting.TextBox
        Me.TextBox105 = New Telerik.Reporting.TextBox
        Me.TextBox107 = New Telerik.Reporting.TextBox
        Me.TextBox81 = New Telerik.Reporting.TextBox
        Me.TextBox160 = New Telerik.Reporting.TextBox
        Me.TextBox159 = New Telerik.Reporting.TextBox
        Me.TextBox158 = New Telerik.Reporting.TextBox
        Me.TextBox157 = New Telerik.Reporting.TextBox
        Me.TextBox156 = New Telerik.Reporting.TextBox
        Me.TextBox29 = New Telerik.Reporting.TextBox
        Me.TextBox6 = New Telerik.Reporting.TextBox
        Me.TextBox5 = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox1 = New Telerik.Reporting.TextBox
        Me.TextBox223 = New Telerik.Reporting.TextBox
        Me.TextBox221 = New Telerik.Reporting.TextBox
        Me.TextBox222 = New Telerik.Reporting.TextBox
        Me.TextBox220 = New Telerik.Reporting.TextBox
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.txtEmailEscola = New Telerik.Reporting.TextBox
        Me.txtFaxEscola = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.TextBox28 = New Telerik.Reporting.TextBox
        Me.TextBox27 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.TextBox26 = New Telerik.Reporting.TextBox
        Me.PictureBox1 = New Telerik.Reporting.PictureBox
        Me.TextBox25 = New Telerik.Reporting.TextBox
        Me.TextBox24 = New Telerik.Reporting.TextBox
        Me.TextBox22 = New Telerik.Reporting.TextBox
        Me.TextBox23 = New Telerik.Reporting.TextBox
        Me.TextBox20 = New Telerik.Reporting.TextBox
        Me.TextBox21 = New Telerik.Reporting.TextBox
        Me.TextBox19 = New Telerik.Reporting.TextBox
        Me.TextBox18 = New Telerik.Reporting.TextBox
        Me.TextBox17 = New Telerik.Reporting.TextBox
        Me.TextBox16 = New Telerik.Reporting.TextBox
        Me.TextBox15 = New Telerik.Reporting.TextBox
        Me.TextBox14 = New Telerik.Reporting.TextBox
        Me.TextBox13 = New Telerik.Reporting.TextBox
        Me.TextBox12 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.Panel2 = New Telerik.Reporting.Panel
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.TextBox7 = New Telerik.Reporting.TextBox
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.TextBox4 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox154
        '
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.478262424468994R), Telerik.Reporting.Drawing.Unit.Cm(1.7424960136413574R))
        Me.TextBox154.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox154.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox154.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox154.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3.5R)
        Me.TextBox154.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox154.Style.Color = System.Drawing.Color.White
        Me.TextBox154.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox154.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox154.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox154.Style.Visible = True
        Me.TextBox154.StyleName = ""
        Me.TextBox154.Value = "DISCIPLINAS"
        '
        'Panel7
        '
        Me.Panel7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox155, Me.TextBox161, Me.TextBox162, Me.TextBox163, Me.TextBox164, Me.TextBox165, Me.TextBox166, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox171})
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(1.7999992370605469R))
        Me.Panel7.StyleName = ""
        '
        'TextBox155
        '
        Me.TextBox155.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox155.Name = "TextBox155"
        Me.TextBox155.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5994993448257446R))
        Me.TextBox155.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox155.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox155.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox155.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox155.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox155.Style.Color = System.Drawing.Color.White
        Me.TextBox155.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox155.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox155.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox155.Value = "Ano Escolar "
        '
        'TextBox161
        '
        Me.TextBox161.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.TextBox161.Name = "TextBox161"
        Me.TextBox161.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox161.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox161.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox161.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox161.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox161.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox161.Style.Color = System.Drawing.Color.White
        Me.TextBox161.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox161.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox161.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox161.Value = "=Fields.Ano5"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5518370866775513R), Telerik.Reporting.Drawing.Unit.Cm(0.6002002358436584R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9477627873420715R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox162.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox162.Style.Color = System.Drawing.Color.White
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.Value = ",Turma"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5036094188690186R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5995984077453613R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox163.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox163.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox163.Style.Color = System.Drawing.Color.White
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.Value = "=Fields.AnoEscolar5"
        '
        'TextBox164
        '
        Me.TextBox164.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.499799966812134R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox164.Name = "TextBox164"
        Me.TextBox164.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5995984077453613R))
        Me.TextBox164.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox164.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox164.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox164.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox164.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox164.Style.Color = System.Drawing.Color.White
        Me.TextBox164.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox164.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox164.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox164.Value = "=Fields.Turma5"
        '
        'TextBox165
        '
        Me.TextBox165.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010039222979685292R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox165.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox165.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox165.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox165.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox165.Style.Color = System.Drawing.Color.White
        Me.TextBox165.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox165.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox165.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox165.Value = "1ºP"
        '
        'TextBox166
        '
        Me.TextBox166.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.500300943851471R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox166.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox166.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox166.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox166.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox166.Style.Color = System.Drawing.Color.White
        Me.TextBox166.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox166.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox166.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox166.Value = "2ºP"
        '
        'TextBox167
        '
        Me.TextBox167.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.000501275062561R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox167.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox167.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox167.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox167.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox167.Style.Color = System.Drawing.Color.White
        Me.TextBox167.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox167.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox167.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox167.Value = "3ºP"
        '
        'TextBox168
        '
        Me.TextBox168.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.500701665878296R), Telerik.Reporting.Drawing.Unit.Cm(1.2003003358840942R))
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox168.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox168.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox168.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox168.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox168.Style.Color = System.Drawing.Color.White
        Me.TextBox168.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox168.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox168.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox168.Value = "CE"
        '
        'TextBox169
        '
        Me.TextBox169.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0009021759033203R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox169.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox169.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox169.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox169.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox169.Style.Color = System.Drawing.Color.White
        Me.TextBox169.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox169.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox169.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox169.Value = "CI"
        '
        'TextBox170
        '
        Me.TextBox170.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5011024475097656R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox170.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox170.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox170.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox170.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox170.Style.Color = System.Drawing.Color.White
        Me.TextBox170.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox170.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox170.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox170.Value = "FT"
        '
        'TextBox171
        '
        Me.TextBox171.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001302480697632R), Telerik.Reporting.Drawing.Unit.Cm(1.200100064277649R))
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5421955585479736R))
        Me.TextBox171.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox171.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox171.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox171.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox171.Style.Color = System.Drawing.Color.White
        Me.TextBox171.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox171.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox171.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox171.Value = "FI"
        '
        'Panel8
        '
        Me.Panel8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox172, Me.TextBox173, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183})
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.7999992370605469R))
        Me.Panel8.StyleName = ""
        '
        'TextBox172
        '
        Me.TextBox172.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.001202344894409R), Telerik.Reporting.Drawing.Unit.Cm(1.2000994682312012R))
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox172.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox172.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox172.Style.Color = System.Drawing.Color.White
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox172.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.Value = "FI"
        '
        'TextBox173
        '
        Me.TextBox173.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.501002073287964R), Telerik.Reporting.Drawing.Unit.Cm(1.2003005743026733R))
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox173.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox173.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox173.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox173.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox173.Style.Color = System.Drawing.Color.White
        Me.TextBox173.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox173.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox173.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox173.Value = "FT"
        '
        'TextBox174
        '
        Me.TextBox174.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0008015632629395R), Telerik.Reporting.Drawing.Unit.Cm(1.2000994682312012R))
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox174.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox174.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox174.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox174.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox174.Style.Color = System.Drawing.Color.White
        Me.TextBox174.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox174.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox174.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox174.Value = "CI"
        '
        'TextBox175
        '
        Me.TextBox175.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5006011724472046R), Telerik.Reporting.Drawing.Unit.Cm(1.2003005743026733R))
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox175.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox175.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox175.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox175.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox175.Style.Color = System.Drawing.Color.White
        Me.TextBox175.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox175.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox175.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox175.Value = "CE"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0004007816314697R), Telerik.Reporting.Drawing.Unit.Cm(1.2000994682312012R))
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox176.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox176.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox176.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox176.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox176.Style.Color = System.Drawing.Color.White
        Me.TextBox176.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox176.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox176.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox176.Value = "3ºP"
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5002003908157349R), Telerik.Reporting.Drawing.Unit.Cm(1.2000994682312012R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox177.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox177.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox177.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox177.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox177.Style.Color = System.Drawing.Color.White
        Me.TextBox177.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox177.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "2ºP"
        '
        'TextBox178
        '
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000994682312012R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(5.0R), Telerik.Reporting.Drawing.Unit.Cm(0.542395830154419R))
        Me.TextBox178.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox178.Style.Color = System.Drawing.Color.White
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "1ºP"
        '
        'TextBox179
        '
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.501002073287964R), Telerik.Reporting.Drawing.Unit.Cm(0.6005016565322876R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9987961053848267R), Telerik.Reporting.Drawing.Unit.Cm(0.5995984077453613R))
        Me.TextBox179.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox179.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox179.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox179.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox179.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox179.Style.Color = System.Drawing.Color.White
        Me.TextBox179.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "=Fields.Turma6"
        '
        'TextBox180
        '
        Me.TextBox180.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.501002311706543R), Telerik.Reporting.Drawing.Unit.Cm(8.074442234828894E-07R))
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9987961053848267R), Telerik.Reporting.Drawing.Unit.Cm(0.5995984077453613R))
        Me.TextBox180.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox180.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox180.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox180.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox180.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox180.Style.Color = System.Drawing.Color.White
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "=Fields.AnoEscolar6"
        '
        'TextBox181
        '
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.5006011724472046R), Telerik.Reporting.Drawing.Unit.Cm(0.5995984077453613R))
        Me.TextBox181.Name = "TextBox181"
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
End Namespace
