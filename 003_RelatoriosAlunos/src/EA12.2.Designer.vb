Namespace Relatorios.Alunos
Partial Public Class EA12
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule
        Dim group As Telerik.Reporting.Group
        Dim group1 As Telerik.Reporting.Group
        Dim group2 As Telerik.Reporting.Group
        Dim group3 As Telerik.Reporting.Group
        Dim groupFooterSection2 As Telerik.Reporting.GroupFooterSection
        Dim htmlTextBox3 As Telerik.Reporting.HtmlTextBox
        Dim htmlTextBox1 As Telerik.Reporting.HtmlTextBox
        Dim htmlTextBox2 As Telerik.Reporting.HtmlTextBox
        Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim instanceReportSource3 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        formattingRule1 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule2 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule4 = New Telerik.Reporting.Drawing.FormattingRule()
        group = New Telerik.Reporting.Group()
        group1 = New Telerik.Reporting.Group()
        group2 = New Telerik.Reporting.Group()
        group3 = New Telerik.Reporting.Group()
        Dim panel3 As Telerik.Reporting.Panel
        Dim pictureBox1 As Telerik.Reporting.PictureBox
        Dim shape8 As Telerik.Reporting.Shape
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.pnlObs = New Telerik.Reporting.Panel()
        Me.SubEB107 = New Telerik.Reporting.SubReport()
        Me.EA107 = New EA107()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.Shape6 = New Telerik.Reporting.Shape()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.Shape7 = New Telerik.Reporting.Shape()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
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
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        panel3 = New Telerik.Reporting.Panel()
        Dim subReport1 As Telerik.Reporting.SubReport
        Dim subReport2 As Telerik.Reporting.SubReport
        Dim textBox85 As Telerik.Reporting.TextBox
        Dim textBox84 As Telerik.Reporting.TextBox
        Dim textBox90 As Telerik.Reporting.TextBox
        Dim textBox89 As Telerik.Reporting.TextBox
        Dim textBox88 As Telerik.Reporting.TextBox
        Dim textBox92 As Telerik.Reporting.TextBox
        Dim textBox13 As Telerik.Reporting.TextBox
        Dim textBox70 As Telerik.Reporting.TextBox
        Dim textBox69 As Telerik.Reporting.TextBox
        Dim textBox72 As Telerik.Reporting.TextBox
        Dim textBox68 As Telerik.Reporting.TextBox
        Dim textBox44 As Telerik.Reporting.TextBox
        Dim textBox82 As Telerik.Reporting.TextBox
        Dim textBox86 As Telerik.Reporting.TextBox
        Dim textBox91 As Telerik.Reporting.TextBox
        Dim textBox87 As Telerik.Reporting.TextBox
        Dim textBox73 As Telerik.Reporting.TextBox
        Dim textBox7 As Telerik.Reporting.TextBox
        Dim textBox71 As Telerik.Reporting.TextBox
        Dim textBox83 As Telerik.Reporting.TextBox
        Dim textBox94 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        textBox13 = New Telerik.Reporting.TextBox()
        textBox44 = New Telerik.Reporting.TextBox()
        textBox72 = New Telerik.Reporting.TextBox()
        textBox73 = New Telerik.Reporting.TextBox()
        textBox82 = New Telerik.Reporting.TextBox()
        textBox83 = New Telerik.Reporting.TextBox()
        textBox7 = New Telerik.Reporting.TextBox()
        htmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        textBox84 = New Telerik.Reporting.TextBox()
        htmlTextBox2 = New Telerik.Reporting.HtmlTextBox()
        textBox85 = New Telerik.Reporting.TextBox()
        htmlTextBox3 = New Telerik.Reporting.HtmlTextBox()
        Dim textBox1 As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        shape8 = New Telerik.Reporting.Shape()
        textBox86 = New Telerik.Reporting.TextBox()
        textBox87 = New Telerik.Reporting.TextBox()
        textBox88 = New Telerik.Reporting.TextBox()
        textBox89 = New Telerik.Reporting.TextBox()
        textBox90 = New Telerik.Reporting.TextBox()
        textBox91 = New Telerik.Reporting.TextBox()
        textBox92 = New Telerik.Reporting.TextBox()
        groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        pictureBox1 = New Telerik.Reporting.PictureBox()
        textBox68 = New Telerik.Reporting.TextBox()
        textBox69 = New Telerik.Reporting.TextBox()
        textBox70 = New Telerik.Reporting.TextBox()
        textBox71 = New Telerik.Reporting.TextBox()
        Me.SubAutorizacaoSaidaDaEscola1 = New SubAutorizacaoSaidaDaEscola()
        Me.SubDisciplinaFrequenciaFacultativa1 = New SubEducacaoMoralReligiosa()
        subReport1 = New Telerik.Reporting.SubReport()
        subReport2 = New Telerik.Reporting.SubReport()
        CType(Me.EA107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubAutorizacaoSaidaDaEscola1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubDisciplinaFrequenciaFacultativa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'panel3
        '
        panel3.Docking = Telerik.Reporting.DockingStyle.Fill
        panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        panel3.Name = "Panel1"
        panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917930603027344R), Telerik.Reporting.Drawing.Unit.Cm(0.7000020146369934R))
        panel3.Style.BorderColor.Default = System.Drawing.Color.Silver
        panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'textBox94
        '
        textBox94.Docking = Telerik.Reporting.DockingStyle.Top
        textBox94.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        textBox94.Name = "TextBox94"
        textBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917930603027344R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        textBox94.Style.BackgroundColor = System.Drawing.Color.Silver
        textBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox94.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox94.Style.Color = System.Drawing.Color.Navy
        textBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox94.Value = "Observações/Disciplinas de escolha"
        '
        'textBox13
        '
        textBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        textBox13.Name = "TextBox13"
        textBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox13.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox13.Style.BorderColor.Default = System.Drawing.Color.Navy
        textBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox13.Style.Color = System.Drawing.Color.White
        textBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        textBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox13.Value = "IDENTIFICAÇÃO DO ALUNO"
        '
        'textBox44
        '
        textBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.100098609924316R))
        textBox44.Name = "TextBox44"
        textBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.40000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox44.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox44.Style.Color = System.Drawing.Color.White
        textBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox44.Value = "ATUALIZAÇÃO DE DADOS (se houver alterações em relação ao ano anterior)" & vbCrLf
        '
        'textBox72
        '
        textBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.3000006675720215R))
        textBox72.Name = "TextBox41"
        textBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.930000305175781R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox72.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox72.Style.Color = System.Drawing.Color.White
        textBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox72.Value = "SITUAÇÃO NO ÚLTIMO ANO EM QUE ESTEVE MATRICULADO"
        '
        'textBox73
        '
        textBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        textBox73.Name = "TextBox62"
        textBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.320000171661377R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox73.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox73.Style.Color = System.Drawing.Color.White
        textBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox73.Value = "DISCIPLINA DE FREQUÊNCIA FACULTATIVA"
        '
        'textBox82
        '
        textBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        textBox82.Name = "TextBox49"
        textBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox82.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox82.Style.Color = System.Drawing.Color.White
        textBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox82.Value = "SE PRETENDER MUDAR DE ESCOLA, INDIQUE QUAL PRETENDE FREQUENTAR, POR ORDEM DE PREFER" & _
            "ÊNCIA"
        '
        'textBox83
        '
        textBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.875732363667339E-05R))
        textBox83.Name = "TextBox93"
        textBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.971255302429199R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox83.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox83.Style.Color = System.Drawing.Color.White
        textBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5R)
        textBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        textBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox83.Value = "DISCIPLINAS EM QUE PRETENDE MATRICULAR-SE *"
        '
        'textBox7
        '
        textBox7.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= IIf(Fields.BoletimNoTitulo = true, 'BOLETIM', 'RENOVAÇÃO') + ' DE MATRÍCULA'")})
        textBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        textBox7.Name = "TextBox7"
        textBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016R), Telerik.Reporting.Drawing.Unit.Cm(0.6000009179115295R))
        textBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        textBox7.Style.Color = System.Drawing.Color.White
        textBox7.Style.Font.Bold = True
        textBox7.Style.Font.Name = "Tahoma"
        textBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        textBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15R)
        textBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        textBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'htmlTextBox1
        '
        htmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        htmlTextBox1.Name = "HtmlTextBox6"
        htmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        htmlTextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        htmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        htmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlTextBox1.Value = "O(A) Encarregado(a) de Educação:"
        '
        'textBox84
        '
        textBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        textBox84.Name = "TextBox104"
        textBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        textBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox84.Value = "Data: __/__/____"
        '
        'htmlTextBox2
        '
        htmlTextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        htmlTextBox2.Name = "HtmlTextBox7"
        htmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.540973424911499R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        htmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        htmlTextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        htmlTextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        htmlTextBox2.Value = "O(A) Diretor(a) de Turma:"
        '
        'textBox85
        '
        textBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.20000000298023224R), Telerik.Reporting.Drawing.Unit.Cm(0.650199294090271R))
        textBox85.Name = "TextBox1"
        textBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.6996989250183105R), Telerik.Reporting.Drawing.Unit.Cm(0.4497033655643463R))
        textBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox85.Value = "Data: __/__/____"
        '
        'htmlTextBox3
        '
        htmlTextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.10501512140035629R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        htmlTextBox3.Name = "HtmlTextBox5"
        htmlTextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.794166564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        htmlTextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        htmlTextBox3.Value = "<span style=""color: #808080""><strong>{Fields.TituloObservacoes}</strong></span> {Fi" & _
            "elds.TextoRodape}"
        '
        'textBox1
        '
        textBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left
        textBox1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= Fields.Id")})
        textBox1.CanShrink = True
        textBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(0.20625463128089905R))
        textBox1.Name = "txtIDRelatorio"
        textBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9366748332977295R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox1.Style.Color = System.Drawing.Color.Gray
        textBox1.Style.Font.Bold = False
        textBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        textBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox1.TextWrap = False
        '
        'shape8
        '
        shape8.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        shape8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3096803235821426E-06R))
        shape8.Name = "Shape9"
        shape8.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        shape8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.799991607666016R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        shape8.Stretch = True
        shape8.Style.LineColor = System.Drawing.Color.Silver
        shape8.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'textBox86
        '
        textBox86.Docking = Telerik.Reporting.DockingStyle.Bottom
        textBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1000022888183594R))
        textBox86.Name = "TextBox50"
        textBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox86.Style.Color = System.Drawing.Color.Navy
        textBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox86.Value = "* No caso de pretender-se fazer melhoria, assinalar com M a(s) respetiva(s) quadrí" & _
            "cula(s)."
        '
        'textBox87
        '
        textBox87.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox87.Name = "TextBox56"
        textBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.687432289123535R), Telerik.Reporting.Drawing.Unit.Cm(0.4499983787536621R))
        textBox87.Style.Color = System.Drawing.Color.Navy
        textBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        textBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox87.Value = "Validade Vacinas do Tétano: __/__/____"
        '
        'textBox88
        '
        textBox88.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.948332786560059R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox88.Name = "TextBox109"
        textBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        textBox88.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        textBox88.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox88.Style.Color = System.Drawing.Color.Navy
        textBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox88.Value = "Não"
        '
        'textBox89
        '
        textBox89.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.339791297912598R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox89.Name = "TextBox108"
        textBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        textBox89.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        textBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox89.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        textBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'textBox90
        '
        textBox90.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.226041793823242R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox90.Name = "TextBox107"
        textBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9881330728530884R), Telerik.Reporting.Drawing.Unit.Cm(0.44999998807907104R))
        textBox90.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        textBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        textBox90.Style.Color = System.Drawing.Color.Navy
        textBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox90.Value = "Sim"
        '
        'textBox91
        '
        textBox91.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.626041412353516R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox91.Name = "TextBox53"
        textBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5997994542121887R), Telerik.Reporting.Drawing.Unit.Cm(0.4499994218349457R))
        textBox91.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        textBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        textBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'textBox92
        '
        textBox92.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        textBox92.Name = "TextBox117"
        textBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.599498271942139R), Telerik.Reporting.Drawing.Unit.Cm(0.450000524520874R))
        textBox92.Style.Color = System.Drawing.Color.Navy
        textBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8R)
        textBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox92.Value = "Boletim de Vacinas Atualizado"
        '
        'groupFooterSection2
        '
        groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(2.5R)
        groupFooterSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox83, Me.pnlObs, Me.SubEB107, textBox86})
        groupFooterSection2.Name = "groupFooterSection2"
        '
        'pnlObs
        '
        Me.pnlObs.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right
        Me.pnlObs.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox94, panel3})
        Me.pnlObs.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.90000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.pnlObs.Name = "pnlObs"
        Me.pnlObs.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.917930603027344R), Telerik.Reporting.Drawing.Unit.Cm(1.2000021934509277R))
        '
        'SubEB107
        '
        Me.SubEB107.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.SubEB107.Name = "SubEB107"
        instanceReportSource1.ReportDocument = Me.EA107
        Me.SubEB107.ReportSource = instanceReportSource1
        Me.SubEB107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        '
        'EA107
        '
        Me.EA107.Name = "EB107"
        '
        'pictureBox1
        '
        pictureBox1.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "=Fields.Foto")})
        pictureBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.986249923706055R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        pictureBox1.Name = "PictureBox1"
        pictureBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(2.75R))
        pictureBox1.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'textBox68
        '
        textBox68.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= IIf(Fields.NEE = True, ""X"", """")")})
        textBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800201416015625R), Telerik.Reporting.Drawing.Unit.Cm(6.899998664855957R))
        textBox68.Name = "TextBox42"
        textBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0989810228347778R), Telerik.Reporting.Drawing.Unit.Cm(0.3999996483325958R))
        textBox68.Style.BackgroundColor = System.Drawing.Color.White
        textBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox68.Style.Color = System.Drawing.Color.Black
        textBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        textBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'textBox69
        '
        textBox69.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("Value", "= Fields.CodigoPostal4 + "" - "" + Fields.CodigoPostal3 + "" - "" + Fields.LocalidadeAlu" & _
                "no")})
        textBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        textBox69.Name = "TextBox39"
        textBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox69.Style.BackgroundColor = System.Drawing.Color.White
        textBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox69.Style.Color = System.Drawing.Color.Black
        textBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        textBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'textBox70
        '
        textBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        textBox70.Name = "TextBox38"
        textBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        textBox70.Style.Color = System.Drawing.Color.Navy
        textBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        textBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        textBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox70.Value = "Cód. Postal"
        '
        'textBox71
        '
        textBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.488332748413086R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        textBox71.Name = "TextBox9"
        textBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.521066665649414R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        textBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        textBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        textBox71.Style.Color = System.Drawing.Color.Navy
        textBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        textBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        textBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        textBox71.Value = "= Fields.AnoSeguinte"
        '
        'subReport1
        '
        subReport1.Docking = Telerik.Reporting.DockingStyle.Fill
        subReport1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        subReport1.Name = "SubReport1"
        instanceReportSource2.ReportDocument = Me.SubAutorizacaoSaidaDaEscola1
        subReport1.ReportSource = instanceReportSource2
        subReport1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.8000007271766663R))
        '
        'SubAutorizacaoSaidaDaEscola1
        '
        Me.SubAutorizacaoSaidaDaEscola1.Name = "AutorizacaoSaidaDaEscola"
        '
        'subReport2
        '
        subReport2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000010371208191R))
        subReport2.Name = "SubReport2"
        instanceReportSource3.ReportDocument = Me.SubDisciplinaFrequenciaFacultativa1
        subReport2.ReportSource = instanceReportSource3
        subReport2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.979787826538086R), Telerik.Reporting.Drawing.Unit.Cm(0.7000003457069397R))
        '
        'SubDisciplinaFrequenciaFacultativa1
        '
        Me.SubDisciplinaFrequenciaFacultativa1.Name = "SubDisciplinaFrequenciaFacultativa"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0999984741210938R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlTextBox3, Me.Panel2, Me.Panel4})
        Me.groupFooterSection.Name = "groupFooterSection"
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlTextBox1, Me.Shape6, textBox84})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000990271568298R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape6
        '
        Me.Shape6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.899699687957764R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape6.Name = "Shape6"
        Me.Shape6.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape6.Style.LineColor = System.Drawing.Color.Black
        Me.Shape6.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {htmlTextBox2, Me.Shape7, textBox85})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.499180793762207R), Telerik.Reporting.Drawing.Unit.Cm(0.6000990271568298R))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.399798393249512R), Telerik.Reporting.Drawing.Unit.Cm(1.3000003099441528R))
        Me.Panel4.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'Shape7
        '
        Me.Shape7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.741173267364502R), Telerik.Reporting.Drawing.Unit.Cm(0.49990272521972656R))
        Me.Shape7.Name = "Shape7"
        Me.Shape7.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.458526611328125R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape7.Style.LineColor = System.Drawing.Color.Black
        Me.Shape7.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, pictureBox1, Me.TextBox5, Me.TextBox4, Me.TextBox3, Me.TextBox6, Me.TextBox8})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.Comentario"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.101666450500488R), Telerik.Reporting.Drawing.Unit.Cm(1.7170835733413696R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999990463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.White
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "= Fields.AnoLetivoSeguinte"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(1.7170835733413696R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.Color = System.Drawing.Color.White
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "Processo n.º"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.022915840148926R), Telerik.Reporting.Drawing.Unit.Cm(1.7170835733413696R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.NumProcesso"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599799156188965R), Telerik.Reporting.Drawing.Unit.Cm(0.4200005829334259R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.Color = System.Drawing.Color.White
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "Número"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.022915840148926R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.899998664855957R)
        Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox87, textBox88, textBox89, textBox90, textBox91, textBox92})
        Me.groupFooterSection1.Name = "groupFooterSection1"
        '
        'groupHeaderSection1
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraAnoTurma", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule1.Style.Visible = False
        Me.groupHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.600000262260437R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox11, Me.TextBox12, textBox71})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.403541564941406R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0800000429153442R), Telerik.Reporting.Drawing.Unit.Cm(0.41999998688697815R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox10.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.Color = System.Drawing.Color.White
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "Ano"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.022915840148926R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.078532338142395R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Color = System.Drawing.Color.White
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "Turma"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.101649284362793R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6008679866790771R), Telerik.Reporting.Drawing.Unit.Cm(0.42000141739845276R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(7.499999523162842R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox13, Me.TextBox14, Me.TextBox17, Me.TextBox15, Me.TextBox16, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox24, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox36, Me.TextBox37, textBox70, textBox69, Me.TextBox61, Me.TextBox60, Me.TextBox59, Me.TextBox58, Me.TextBox57, Me.TextBox55, Me.TextBox54, Me.TextBox52, Me.Shape3, Me.TextBox51, Me.TextBox48, Me.TextBox47, Me.TextBox46, Me.TextBox45, textBox44, Me.TextBox40, textBox72, textBox68, Me.TextBox43})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000968813896179R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000004768371582R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox14.Style.Color = System.Drawing.Color.Navy
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox14.Value = "Nome"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(0.6000968813896179R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.456883430480957R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Color = System.Drawing.Color.Black
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox17.Value = "= Fields.NomeAluno"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6000968813896179R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox15.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox15.Value = "= Fields.DataNascimento"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.575005531311035R), Telerik.Reporting.Drawing.Unit.Cm(0.6000968813896179R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9247938394546509R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox16.Value = "Nascido em"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3789591789245605R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1210408210754395R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox18.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox18.Value = "= Fields.NumBI"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox19.Value = "Nº Doc."
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox20.Value = "Data Validade"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.100200653076172R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499799966812134R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox21.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Black
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox21.Value = "= Fields.DataValidade"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.899998664855957R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox22.Style.Color = System.Drawing.Color.Black
        Me.TextBox22.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox22.Value = "= Fields.NISS"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.899799346923828R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox23.Value = "NISS"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.596260070800781R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox24.Value = "NIF"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.601675987243652R), Telerik.Reporting.Drawing.Unit.Cm(1.200098991394043R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.399799346923828R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox25.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox25.Value = "= Fields.NIF"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00030036925454623997R), Telerik.Reporting.Drawing.Unit.Cm(1.8000967502593994R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7996997833251953R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox26.Value = "Freguesia de Residência"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8002002239227295R), Telerik.Reporting.Drawing.Unit.Cm(1.8000967502593994R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.179590225219727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Black
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox27.Value = "= Fields.Naturalidade"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.4000988006591797R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.27979040145874R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox28.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox28.Value = "= Fields.NomeMae"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(2.4000988006591797R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8018752932548523R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox29.Value = "e de"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.4000988006591797R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox30.Value = "Filho de"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3789591789245605R), Telerik.Reporting.Drawing.Unit.Cm(2.4000988006591797R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.221041679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Black
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox31.Value = "= Fields.NomePai"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.3820840120315552R), Telerik.Reporting.Drawing.Unit.Cm(2.9000985622406006R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.597707748413086R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox32.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox32.Value = "= Fields.ResidenciaAluno"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0031248091254383326R), Telerik.Reporting.Drawing.Unit.Cm(2.9000985622406006R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3787592649459839R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox33.Style.Color = System.Drawing.Color.Navy
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox33.Value = "Morada"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.594167709350586R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "Email"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.294365882873535R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.692933082580566R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= Fields.Email"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7956395149230957R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.TelefoneAluno"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.376458168029785R), Telerik.Reporting.Drawing.Unit.Cm(3.500096321105957R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox37.Style.Color = System.Drawing.Color.Navy
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "Nº Telefone"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.18708324432373R), Telerik.Reporting.Drawing.Unit.Cm(5.796876430511475R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.8046040534973145R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.282081604003906R), Telerik.Reporting.Drawing.Unit.Cm(5.796876430511475R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8902015686035156R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "Nº Telefone"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.282081604003906R), Telerik.Reporting.Drawing.Unit.Cm(5.214792728424072R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8902015686035156R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "Nº Telefone"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.18708324432373R), Telerik.Reporting.Drawing.Unit.Cm(5.214792728424072R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.799797773361206R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Black
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.199367046356201R), Telerik.Reporting.Drawing.Unit.Cm(5.796876430511475R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.875434875488281R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Black
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7991665601730347R), Telerik.Reporting.Drawing.Unit.Cm(5.796876430511475R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "E. Educ."
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.7991665601730347R), Telerik.Reporting.Drawing.Unit.Cm(5.214792728424072R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox54.Style.Color = System.Drawing.Color.Navy
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Aluno"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.199367046356201R), Telerik.Reporting.Drawing.Unit.Cm(5.214792728424072R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.875434875488281R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox52.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox52.Style.Color = System.Drawing.Color.Black
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.37583327293396R), Telerik.Reporting.Drawing.Unit.Cm(5.214792728424072R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R), Telerik.Reporting.Drawing.Unit.Cm(1.0000019073486328R))
        Me.Shape3.Style.Color = System.Drawing.Color.Silver
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.400001049041748R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3735417127609253R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "Morada"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.400199890136719R), Telerik.Reporting.Drawing.Unit.Cm(4.697708606719971R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.6746015548706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox48.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.Color = System.Drawing.Color.Black
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.697708606719971R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Nome do Encarregado de Educação"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.282081604003906R), Telerik.Reporting.Drawing.Unit.Cm(4.697708606719971R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8902015686035156R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox46.Style.Color = System.Drawing.Color.Navy
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "Parentesco"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.18708324432373R), Telerik.Reporting.Drawing.Unit.Cm(4.697708606719971R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.792707681655884R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Black
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.899998664855957R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Frequentou o {Fields.NomeCurso}, em {Fields.Anoletivo}, no {Fields.AnoAnterior} An" & _
            "o, Turma {Fields.TurmaAnterior}"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(6.899998664855957R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9000003337860107R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "NEE"
        '
        'groupFooterSection3
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeAutorizacaoSaidaEscola", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule2.Style.Visible = False
        Me.groupFooterSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000007271766663R)
        Me.groupFooterSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {subReport1})
        Me.groupFooterSection3.Name = "groupFooterSection3"
        '
        'groupHeaderSection3
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields.SuprimeMoral", Telerik.Reporting.FilterOperator.Equal, "True"))
        formattingRule3.Style.Visible = False
        Me.groupHeaderSection3.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(1.600000262260437R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox73, subReport2})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.799999713897705R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape2, Me.Shape1, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.9874999523162842R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.596041679382324R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.463749885559082R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.598958015441895R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.763749122619629R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= Fields.MostraMudarTurma", Telerik.Reporting.FilterOperator.Equal, "False"))
        formattingRule4.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999993562698364R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox82, Me.TextBox81, Me.TextBox80, Me.TextBox79, Me.TextBox78, Me.TextBox77, Me.TextBox76, Me.TextBox75, Me.TextBox74})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(1.2179187536239624R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox81.Style.Color = System.Drawing.Color.Navy
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "3º"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7266582250595093R), Telerik.Reporting.Drawing.Unit.Cm(1.2179187536239624R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.47523307800293R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox80.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Color = System.Drawing.Color.Black
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.530416488647461R), Telerik.Reporting.Drawing.Unit.Cm(1.2179187536239624R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.461057662963867R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox79.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Color = System.Drawing.Color.Black
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.816040992736816R), Telerik.Reporting.Drawing.Unit.Cm(1.2179187536239624R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "4º"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.816040992736816R), Telerik.Reporting.Drawing.Unit.Cm(0.6093770861625671R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "2º"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.530416488647461R), Telerik.Reporting.Drawing.Unit.Cm(0.6093770861625671R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.44937515258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox76.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Color = System.Drawing.Color.Black
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.7266582250595093R), Telerik.Reporting.Drawing.Unit.Cm(0.6093770861625671R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.487516403198242R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Color = System.Drawing.Color.Black
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.6093770861625671R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox74.Style.Color = System.Drawing.Color.Navy
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "1º"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7000038623809814R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtEmailEscola, textBox1, Me.txtMoradaEscola, shape8})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(1.0297852754592896R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.399999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtTelfEscola.CanShrink = True
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.922152519226074R), Telerik.Reporting.Drawing.Unit.Cm(0.20625463128089905R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Bold = False
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtTelfEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.TextWrap = False
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.82215404510498R), Telerik.Reporting.Drawing.Unit.Cm(0.6295879483222961R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Bold = False
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtFaxEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.TextWrap = False
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Right
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.82215404510498R), Telerik.Reporting.Drawing.Unit.Cm(1.0297852754592896R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Bold = False
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtEmailEscola.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.TextWrap = False
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left
        Me.txtMoradaEscola.CanShrink = True
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.9897916316986084R), Telerik.Reporting.Drawing.Unit.Cm(0.20625463128089905R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.910208702087402R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Bold = False
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.TextWrap = False
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(S12.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {textBox7})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'EA12
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        group1.GroupFooter = Me.groupFooterSection1
        group1.GroupHeader = Me.groupHeaderSection1
        group1.Name = "group1"
        group2.GroupFooter = groupFooterSection2
        group2.GroupHeader = Me.groupHeaderSection2
        group2.Name = "group2"
        group3.GroupFooter = Me.groupFooterSection3
        group3.GroupHeader = Me.groupHeaderSection3
        group3.Name = "group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group, group1, group2, group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "RelatorioSEC012"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R)
        CType(Me.EA107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubAutorizacaoSaidaDaEscola1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubDisciplinaFrequenciaFacultativa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
