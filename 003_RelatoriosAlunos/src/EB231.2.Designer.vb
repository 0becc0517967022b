Namespace Relatorios.Alunos
Partial Public Class EB231
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.grpHeaderIdentificacaoAluno = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.PictureBox1 = New Telerik.Reporting.PictureBox()
        Me.grpHeaderEE = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.grpHeaderFiliacao = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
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
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox137 = New Telerik.Reporting.TextBox()
        Me.TextBox138 = New Telerik.Reporting.TextBox()
        Me.TextBox139 = New Telerik.Reporting.TextBox()
        Me.TextBox140 = New Telerik.Reporting.TextBox()
        Me.TextBox141 = New Telerik.Reporting.TextBox()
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
        Me.grpHeaderOutrosDados = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.Panel7 = New Telerik.Reporting.Panel()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.TextBox186 = New Telerik.Reporting.TextBox()
        Me.TextBox187 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.TextBox189 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox190 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.TextBox181 = New Telerik.Reporting.TextBox()
        Me.TextBox182 = New Telerik.Reporting.TextBox()
        Me.TextBox183 = New Telerik.Reporting.TextBox()
        Me.TextBox184 = New Telerik.Reporting.TextBox()
        Me.TextBox185 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.Panel10 = New Telerik.Reporting.Panel()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox172 = New Telerik.Reporting.TextBox()
        Me.TextBox171 = New Telerik.Reporting.TextBox()
        Me.TextBox173 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'grpHeaderIdentificacaoAluno
        '
        Me.grpHeaderIdentificacaoAluno.Height = Telerik.Reporting.Drawing.Unit.Cm(5.699999809265137R)
        Me.grpHeaderIdentificacaoAluno.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox10, Me.txtNomeAluno, Me.TextBox3, Me.TextBox5, Me.TextBox6, Me.TextBox8, Me.TextBox9, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.PictureBox1})
        Me.grpHeaderIdentificacaoAluno.KeepTogether = False
        Me.grpHeaderIdentificacaoAluno.Name = "grpHeaderIdentificacaoAluno"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1027193319866906E-09R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.000198364257812R), Telerik.Reporting.Drawing.Unit.Cm(0.40000027418136597R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "IDENTIFICAÇÃO DO ALUNO"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0044548511505127R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Nome"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0089492797851562R), Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.89105224609375R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.txtNomeAluno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeAluno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Black
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = "= Fields.Aluno.Nome"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.386478424072266R), Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(0.39999964833259583R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "N.º processo"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.686684608459473R), Telerik.Reporting.Drawing.Unit.Cm(0.59999990463256836R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3133153915405273R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Black
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.Aluno.NumeroProcesso"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.0089492797851562R), Telerik.Reporting.Drawing.Unit.Cm(1.1000003814697266R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.091050148010254R), Telerik.Reporting.Drawing.Unit.Cm(0.3977874219417572R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Aluno.AnoTurma"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0044549391604959965R), Telerik.Reporting.Drawing.Unit.Cm(1.0977882146835327R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.991090178489685R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.White
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "Ano/Turma"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(1.0977888107299805R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000001072883606R), Telerik.Reporting.Drawing.Unit.Cm(0.39999911189079285R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.Color = System.Drawing.Color.White
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "N.º"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.200200080871582R), Telerik.Reporting.Drawing.Unit.Cm(1.0977882146835327R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2618826627731323R), Telerik.Reporting.Drawing.Unit.Cm(0.40000036358833313R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.Black
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.Aluno.Numero"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.900834083557129R), Telerik.Reporting.Drawing.Unit.Cm(1.0977882146835327R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199167013168335R), Telerik.Reporting.Drawing.Unit.Cm(0.4000001847743988R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.White
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "País de naturalidade"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100201606750488R), Telerik.Reporting.Drawing.Unit.Cm(1.0977882146835327R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.899799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.39999964833259583R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Black
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.Aluno.PaisNaturalidade"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000200033187866R), Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.461883068084717R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox14.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.Aluno.Nacionalidade"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.White
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Nacionalidade"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.900834083557129R), Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1991665363311768R), Telerik.Reporting.Drawing.Unit.Cm(0.39999964833259583R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.White
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "Natural da freguesia de"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100201606750488R), Telerik.Reporting.Drawing.Unit.Cm(1.6000001430511475R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8913934230804443R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.Aluno.NaturalFreguesia"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1000003814697266R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.White
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "Concelho de"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.000199317932129R), Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4618821144104R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.Aluno.NaturalConcelho"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100201606750488R), Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8997995853424072R), Telerik.Reporting.Drawing.Unit.Cm(0.39999982714653015R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.Value = "= Fields.Aluno.NaturalDistrito"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.900834083557129R), Telerik.Reporting.Drawing.Unit.Cm(2.1000001430511475R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1991677284240723R), Telerik.Reporting.Drawing.Unit.Cm(0.39999964833259583R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.White
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "Distrito de"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.004655361175537R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1953444480895996R), Telerik.Reporting.Drawing.Unit.Cm(0.39999768137931824R))
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox24.Style.Color = System.Drawing.Color.Black
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.Value = "= Fields.Aluno.DataNascimento"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.White
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "Data nasc."
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R), Telerik.Reporting.Drawing.Unit.Cm(0.39999750256538391R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.Color = System.Drawing.Color.White
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.Value = "Sexo"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(2.6000001430511475R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.662081718444824R), Telerik.Reporting.Drawing.Unit.Cm(0.39999768137931824R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= Fields.Aluno.Sexo"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.900834083557129R), Telerik.Reporting.Drawing.Unit.Cm(2.600001335144043R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.199167490005493R), Telerik.Reporting.Drawing.Unit.Cm(0.39999750256538391R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.White
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "B.I./Cartão de Cidadão"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.100201606750488R), Telerik.Reporting.Drawing.Unit.Cm(2.600001335144043R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299797534942627R), Telerik.Reporting.Drawing.Unit.Cm(0.39999768137931824R))
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox29.Style.Color = System.Drawing.Color.Black
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "= Fields.Aluno.NumeroDocumentoIdentificacao"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.486881256103516R), Telerik.Reporting.Drawing.Unit.Cm(2.6000022888183594R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.513117790222168R), Telerik.Reporting.Drawing.Unit.Cm(0.39999768137931824R))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.Aluno.NumeroDocumentoIdentificacaoDe"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.79999828338623R), Telerik.Reporting.Drawing.Unit.Cm(2.6000022888183594R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6866841316223145R), Telerik.Reporting.Drawing.Unit.Cm(0.39999750256538391R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.White
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "De"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0044549391604959965R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.White
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "Válido até"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.004655361175537R), Telerik.Reporting.Drawing.Unit.Cm(3.1000001430511475R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1953446865081787R), Telerik.Reporting.Drawing.Unit.Cm(0.39999875426292419R))
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox33.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7R)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "= Fields.Aluno.ValidadeDocumentoIdentificacao"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.695544242858887R), Telerik.Reporting.Drawing.Unit.Cm(3.1000022888183594R))
        Me.TextBox34.Name = "TextBox34"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
End Namespace
