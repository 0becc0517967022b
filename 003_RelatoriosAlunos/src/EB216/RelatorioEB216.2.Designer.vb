Namespace Relatorios.Alunos.EB216
Partial Public Class RelatorioEB216
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Me.TextBox316 = New Telerik.Reporting.TextBox()
        Me.TextBox320 = New Telerik.Reporting.TextBox()
        Me.TextBox324 = New Telerik.Reporting.TextBox()
        Me.TextBox328 = New Telerik.Reporting.TextBox()
        Me.TextBox332 = New Telerik.Reporting.TextBox()
        Me.TextBox336 = New Telerik.Reporting.TextBox()
        Me.TextBox340 = New Telerik.Reporting.TextBox()
        Me.TextBox344 = New Telerik.Reporting.TextBox()
        Me.TextBox348 = New Telerik.Reporting.TextBox()
        Me.TextBox352 = New Telerik.Reporting.TextBox()
        Me.TextBox356 = New Telerik.Reporting.TextBox()
        Me.TextBox360 = New Telerik.Reporting.TextBox()
        Me.TextBox365 = New Telerik.Reporting.TextBox()
        Me.TextBox369 = New Telerik.Reporting.TextBox()
        Me.TextBox373 = New Telerik.Reporting.TextBox()
        Me.TextBox377 = New Telerik.Reporting.TextBox()
        Me.TextBox381 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox382 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox89 = New Telerik.Reporting.TextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.TextBox58 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox56 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.pnlHorario = New Telerik.Reporting.Panel()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.Table3 = New Telerik.Reporting.Table()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.txtCF15 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Dim lblProfessor As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim lblOrgaoGestao As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtNomeProfessor As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        Dim txtNomeDiretor As Telerik.Reporting.TextBox = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblProfessor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(lblOrgaoGestao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtNomeProfessor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtNomeDiretor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox316, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox320, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox324, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox328, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox332, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox336, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox340, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox344, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox348, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox352, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox356, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox360, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox365, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox369, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox373, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox377, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'lblProfessor
        '
        lblProfessor.CanGrow = False
        lblProfessor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.800004959106445R), Telerik.Reporting.Drawing.Unit.Cm(2.4000003337860107R))
        lblProfessor.Name = "TextBox238"
        lblProfessor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R))
        lblProfessor.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        lblProfessor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        lblProfessor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        lblProfessor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        lblProfessor.Value = "O(A) Professor(a):"
        '
        'lblOrgaoGestao
        '
        lblOrgaoGestao.CanGrow = False
        lblOrgaoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.403757095336914R), Telerik.Reporting.Drawing.Unit.Cm(2.4000003337860107R))
        lblOrgaoGestao.Name = "TextBox237"
        lblOrgaoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R))
        lblOrgaoGestao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        lblOrgaoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        lblOrgaoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        lblOrgaoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        lblOrgaoGestao.Value = "O(A) {Fields.OrgaoGestao}:"
        '
        'txtNomeProfessor
        '
        txtNomeProfessor.CanGrow = False
        txtNomeProfessor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.797298431396484R), Telerik.Reporting.Drawing.Unit.Cm(3.2402002811431885R))
        txtNomeProfessor.Name = "txtProfessor"
        txtNomeProfessor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.7597994208335876R))
        txtNomeProfessor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtNomeProfessor.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        txtNomeProfessor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtNomeProfessor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        txtNomeProfessor.Value = "= Fields.NomeAbrvProfessor"
        '
        'txtNomeDiretor
        '
        txtNomeDiretor.CanGrow = False
        txtNomeDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.401046752929688R), Telerik.Reporting.Drawing.Unit.Cm(3.2402002811431885R))
        txtNomeDiretor.Name = "txtDiretor"
        txtNomeDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.402707576751709R), Telerik.Reporting.Drawing.Unit.Cm(0.7597994208335876R))
        txtNomeDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        txtNomeDiretor.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        txtNomeDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        txtNomeDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        txtNomeDiretor.Value = "= Fields.NomeOrgaoGestao"
        '
        'TextBox316
        '
        Me.TextBox316.Name = "TextBox316"
        Me.TextBox316.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox316.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox316.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox316.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox316.Style.Color = System.Drawing.Color.Navy
        Me.TextBox316.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox316.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox316.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox316.Value = "TURMA"
        '
        'TextBox320
        '
        Me.TextBox320.Multiline = False
        Me.TextBox320.Name = "TextBox320"
        Me.TextBox320.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox320.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox320.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox320.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox320.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox320.Style.Color = System.Drawing.Color.Navy
        Me.TextBox320.Style.Font.Bold = False
        Me.TextBox320.Style.Font.Name = "Arial"
        Me.TextBox320.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox320.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox320.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox320.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox320.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox320.Value = "1"
        '
        'TextBox324
        '
        Me.TextBox324.Multiline = False
        Me.TextBox324.Name = "TextBox324"
        Me.TextBox324.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox324.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox324.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox324.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox324.Style.Color = System.Drawing.Color.Navy
        Me.TextBox324.Style.Font.Bold = False
        Me.TextBox324.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox324.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox324.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox324.Value = "2"
        '
        'TextBox328
        '
        Me.TextBox328.Multiline = False
        Me.TextBox328.Name = "TextBox328"
        Me.TextBox328.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox328.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox328.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox328.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox328.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox328.Style.Color = System.Drawing.Color.Navy
        Me.TextBox328.Style.Font.Bold = False
        Me.TextBox328.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox328.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox328.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox328.Value = "3"
        '
        'TextBox332
        '
        Me.TextBox332.Multiline = False
        Me.TextBox332.Name = "TextBox332"
        Me.TextBox332.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox332.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox332.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox332.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox332.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox332.Style.Color = System.Drawing.Color.Navy
        Me.TextBox332.Style.Font.Bold = False
        Me.TextBox332.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox332.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox332.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox332.Value = "4"
        '
        'TextBox336
        '
        Me.TextBox336.Multiline = False
        Me.TextBox336.Name = "TextBox336"
        Me.TextBox336.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox336.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox336.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox336.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox336.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox336.Style.Color = System.Drawing.Color.Navy
        Me.TextBox336.Style.Font.Bold = False
        Me.TextBox336.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox336.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox336.Value = "5"
        '
        'TextBox340
        '
        Me.TextBox340.Multiline = False
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox340.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox340.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox340.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox340.Style.Color = System.Drawing.Color.Navy
        Me.TextBox340.Style.Font.Bold = False
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "6"
        '
        'TextBox344
        '
        Me.TextBox344.Multiline = False
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox344.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox344.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox344.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox344.Style.Color = System.Drawing.Color.Navy
        Me.TextBox344.Style.Font.Bold = False
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "7"
        '
        'TextBox348
        '
        Me.TextBox348.Multiline = False
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox348.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox348.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox348.Style.Color = System.Drawing.Color.Navy
        Me.TextBox348.Style.Font.Bold = False
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "8"
        '
        'TextBox352
        '
        Me.TextBox352.Multiline = False
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox352.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox352.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox352.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox352.Style.Color = System.Drawing.Color.Navy
        Me.TextBox352.Style.Font.Bold = False
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "9"
        '
        'TextBox356
        '
        Me.TextBox356.Multiline = False
        Me.TextBox356.Name = "TextBox356"
        Me.TextBox356.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox356.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox356.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox356.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox356.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox356.Style.Color = System.Drawing.Color.Navy
        Me.TextBox356.Style.Font.Bold = False
        Me.TextBox356.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox356.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox356.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox356.Value = "10"
        '
        'TextBox360
        '
        Me.TextBox360.Multiline = False
        Me.TextBox360.Name = "TextBox360"
        Me.TextBox360.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox360.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox360.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox360.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox360.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox360.Style.Color = System.Drawing.Color.Navy
        Me.TextBox360.Style.Font.Bold = False
        Me.TextBox360.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox360.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox360.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox360.Value = "11"
        '
        'TextBox365
        '
        Me.TextBox365.Multiline = False
        Me.TextBox365.Name = "TextBox365"
        Me.TextBox365.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox365.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox365.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox365.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox365.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox365.Style.Color = System.Drawing.Color.Navy
        Me.TextBox365.Style.Font.Bold = False
        Me.TextBox365.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox365.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox365.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox365.Value = "12"
        '
        'TextBox369
        '
        Me.TextBox369.Multiline = False
        Me.TextBox369.Name = "TextBox369"
        Me.TextBox369.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox369.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox369.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox369.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox369.Style.Color = System.Drawing.Color.Navy
        Me.TextBox369.Style.Font.Bold = False
        Me.TextBox369.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox369.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox369.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox369.Value = "13"
        '
        'TextBox373
        '
        Me.TextBox373.Multiline = False
        Me.TextBox373.Name = "TextBox373"
        Me.TextBox373.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox373.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox373.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox373.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox373.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox373.Style.Color = System.Drawing.Color.Navy
        Me.TextBox373.Style.Font.Bold = False
        Me.TextBox373.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox373.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox373.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox373.Value = "14"
        '
        'TextBox377
        '
        Me.TextBox377.Multiline = False
        Me.TextBox377.Name = "TextBox377"
        Me.TextBox377.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox377.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox377.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox377.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox377.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox377.Style.Color = System.Drawing.Color.Navy
        Me.TextBox377.Style.Font.Bold = False
        Me.TextBox377.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox377.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox377.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox377.Value = "15"
        '
        'TextBox381
        '
        Me.TextBox381.Multiline = False
        Me.TextBox381.Name = "TextBox381"
        Me.TextBox381.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox381.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox381.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox381.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox381.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox381.Style.Color = System.Drawing.Color.Navy
        Me.TextBox381.Style.Font.Bold = False
        Me.TextBox381.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox381.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox381.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox381.Value = "16"
        '
        'TextBox5
        '
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox5.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.StyleName = ""
        Me.TextBox5.Value = "17"
        '
        'TextBox13
        '
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.StyleName = ""
        Me.TextBox13.Value = "18"
        '
        'TextBox16
        '
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.StyleName = ""
        Me.TextBox16.Value = "19"
        '
        'TextBox19
        '
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Navy
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.StyleName = ""
        Me.TextBox19.Value = "20"
        '
        'TextBox23
        '
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox23.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Navy
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.StyleName = ""
        Me.TextBox23.Value = "21"
        '
        'TextBox27
        '
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox27.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.StyleName = ""
        Me.TextBox27.Value = "22"
        '
        'TextBox31
        '
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox31.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.StyleName = ""
        Me.TextBox31.Value = "23"
        '
        'TextBox35
        '
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Color = System.Drawing.Color.Navy
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "24"
        '
        'TextBox38
        '
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox38.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.StyleName = ""
        Me.TextBox38.Value = "25"
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox41.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.StyleName = ""
        Me.TextBox41.Value = "26"
        '
        'TextBox43
        '
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox43.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox43.Style.Color = System.Drawing.Color.Navy
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.StyleName = ""
        Me.TextBox43.Value = "27"
        '
        'TextBox45
        '
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.StyleName = ""
        Me.TextBox45.Value = "28"
        '
        'TextBox47
        '
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox47.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox47.Style.Color = System.Drawing.Color.Navy
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.StyleName = ""
        Me.TextBox47.Value = "29"
        '
        'TextBox49
        '
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox49.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox49.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.Color = System.Drawing.Color.Navy
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.StyleName = ""
        Me.TextBox49.Value = "30"
        '
        'TextBox51
        '
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox51.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox51.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox51.Style.Color = System.Drawing.Color.Navy
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.StyleName = ""
        Me.TextBox51.Value = "31"
        '
        'TextBox382
        '
        Me.TextBox382.Name = "TextBox382"
        Me.TextBox382.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox382.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox382.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox382.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox382.Style.Color = System.Drawing.Color.Navy
        Me.TextBox382.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox382.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox382.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox382.Value = "TOTAL"
        '
        'TextBox55
        '
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox55.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox55.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox55.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox55.Style.Color = System.Drawing.Color.Navy
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "TOTAL"
        '
        'TextBox89
        '
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox89.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox89.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox89.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox89.Style.Color = System.Drawing.Color.Navy
        Me.TextBox89.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox89.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox89.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox89.Value = "ANOTAÇÕES"
        '
        'TextBox59
        '
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox59.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox59.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox59.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = "DIA"
        '
        'TextBox58
        '
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.499999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox58.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox58.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.Value = "PROF. SUBSTITUTO"
        '
        'TextBox57
        '
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox57.Style.BorderColor.Left = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = "FALTAS"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1999993324279785R)
        Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table2, Me.TextBox65, Me.pnlHorario, lblProfessor, lblOrgaoGestao, txtNomeProfessor, txtNomeDiretor})
        CType(lblProfessor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(lblOrgaoGestao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtNomeProfessor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtNomeDiretor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox316, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox320, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox324, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox328, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox332, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox336, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox348, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox365, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox369, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox373, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox57, System.ComponentModel.ISupportInitialize).EndInit()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
End Namespace
