Namespace Relatorios.Alunos.EB183
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim group1 As New Telerik.Reporting.Group()
        Dim group2 As New Telerik.Reporting.Group()
        Dim group3 As New Telerik.Reporting.Group()
        Dim styleRule1 As New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.ComSabado = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.TextBox22 = New Telerik.Reporting.TextBox()
        Me.TextBox20 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.SemSabado = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.Painel14 = New Telerik.Reporting.TextBox()
        Me.Painel12 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.Panel6 = New Telerik.Reporting.Panel()
        Me.txtAnoLetivo2 = New Telerik.Reporting.TextBox()
        Me.TextBox50 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.PainelSemSabado = New Telerik.Reporting.Panel()
        Me.pnlSSSexta = New Telerik.Reporting.Panel()
        Me.TextBox19 = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.pnlSSQuinta = New Telerik.Reporting.Panel()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.pnlSSQuarta = New Telerik.Reporting.Panel()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.pnlSSSegunda = New Telerik.Reporting.Panel()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pnlSSTerca = New Telerik.Reporting.Panel()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.PainelComSabado = New Telerik.Reporting.Panel()
        Me.pnlCSQuinta = New Telerik.Reporting.Panel()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.pnlCSQuarta = New Telerik.Reporting.Panel()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.pnlCSSegunda = New Telerik.Reporting.Panel()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.TextBox39 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.pnlCSTerca = New Telerik.Reporting.Panel()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.pnlCSSexta = New Telerik.Reporting.Panel()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.pnlCSSabado = New Telerik.Reporting.Panel()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtSala = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtFaxEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        Me.groupFooterSection.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'ComSabado
        '
        Me.ComSabado.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2408335208892822R)
        Me.ComSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox26, Me.TextBox24, Me.TextBox22, Me.TextBox20, Me.TextBox16, Me.TextBox12, Me.TextBox7, Me.TextBox48, Me.Panel5})
        Me.ComSabado.Name = "ComSabado"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.194286346435547R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.795790910720825R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox26.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox26.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox26.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox26.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox26.Style.Color = System.Drawing.Color.Navy
        Me.TextBox26.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox26.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox26.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox26.StyleName = ""
        Me.TextBox26.Value = "Sábado"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.402430534362793R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.791654586791992R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox24.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox24.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox24.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox24.Style.Color = System.Drawing.Color.Navy
        Me.TextBox24.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox24.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox24.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox24.StyleName = ""
        Me.TextBox24.Value = "6ª Feira"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.602947235107422R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox22.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox22.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox22.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox22.Style.Color = System.Drawing.Color.Navy
        Me.TextBox22.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox22.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox22.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox22.StyleName = ""
        Me.TextBox22.Value = "5ª Feira"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.803463935852051R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox20.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox20.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox20.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox20.Style.Color = System.Drawing.Color.Navy
        Me.TextBox20.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox20.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox20.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox20.StyleName = ""
        Me.TextBox20.Value = "4ª Feira"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.00398063659668R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox16.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox16.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox16.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox16.Style.Color = System.Drawing.Color.Navy
        Me.TextBox16.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox16.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox16.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox16.Value = "3ª Feira"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2044975757598877R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283266067505R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "2ª Feira"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7408333420753479R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.200000047683716R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox7.Style.Color = System.Drawing.Color.Navy
        Me.TextBox7.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "Horas"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.443968772888184R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox48.Style.Color = System.Drawing.Color.Navy
        Me.TextBox48.Style.Font.Name = "Arial"
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.SemanaTexto"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoLetivo})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.998850873671472E-05R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.Panel5.Style.BackgroundColor = System.Drawing.Color.Silver
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.994907855987549R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.After
        Me.groupFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.groupFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'SemSabado
        '
        Me.SemSabado.Height = Telerik.Reporting.Drawing.Unit.Cm(1.2334749698638916R)
        Me.SemSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox42, Me.Painel14, Me.Painel12, Me.TextBox29, Me.TextBox11, Me.TextBox5, Me.Panel6, Me.TextBox50})
        Me.SemSabado.Name = "SemSabado"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.84999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.7334742546081543R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.14007830619812R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox42.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox42.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox42.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox42.Style.Color = System.Drawing.Color.Navy
        Me.TextBox42.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox42.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.StyleName = ""
        Me.TextBox42.Value = "6ª Feira"
        '
        'Painel14
        '
        Me.Painel14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699799537658691R), Telerik.Reporting.Drawing.Unit.Cm(0.7334746718406677R))
        Me.Painel14.Name = "Painel14"
        Me.Painel14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Painel14.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Painel14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Painel14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Painel14.Style.Color = System.Drawing.Color.Navy
        Me.Painel14.Style.Font.Name = "Berlin Sans FB"
        Me.Painel14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Painel14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Painel14.StyleName = ""
        Me.Painel14.Value = "5ª Feira"
        '
        'Painel12
        '
        Me.Painel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.549599647521973R), Telerik.Reporting.Drawing.Unit.Cm(0.7334750890731812R))
        Me.Painel12.Name = "Painel12"
        Me.Painel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.Painel12.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Painel12.Style.BorderColor.Default = System.Drawing.Color.White
        Me.Painel12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.Painel12.Style.Color = System.Drawing.Color.Navy
        Me.Painel12.Style.Font.Name = "Berlin Sans FB"
        Me.Painel12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Painel12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.Painel12.StyleName = ""
        Me.Painel12.Value = "4ª Feira"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.379775047302246R), Telerik.Reporting.Drawing.Unit.Cm(0.7334738373756409R))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox29.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox29.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox29.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox29.Style.Color = System.Drawing.Color.Navy
        Me.TextBox29.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox29.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox29.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox29.Value = "3ª Feira"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2295751571655273R), Telerik.Reporting.Drawing.Unit.Cm(0.7334734797477722R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox11.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "2ª Feira"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7334734797477722R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.229375123977661R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Horas"
        '
        'Panel6
        '
        Me.Panel6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAnoLetivo2})
        Me.Panel6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020078445959370583R))
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.5999999642372131R))
        Me.Panel6.Style.BackgroundColor = System.Drawing.Color.Silver
        '
        'txtAnoLetivo2
        '
        Me.txtAnoLetivo2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.txtAnoLetivo2.Name = "txtAnoLetivo2"
        Me.txtAnoLetivo2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.994907855987549R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.txtAnoLetivo2.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo2.Value = ""
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.443968772888184R), Telerik.Reporting.Drawing.Unit.Cm(0.5998998284339905R))
        Me.TextBox50.Style.Color = System.Drawing.Color.Navy
        Me.TextBox50.Style.Font.Name = "Arial"
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.SemanaTexto"
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.1671319007873535R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PainelSemSabado, Me.PainelComSabado})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'PainelSemSabado
        '
        Me.PainelSemSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlSSSexta, Me.pnlSSQuinta, Me.pnlSSQuarta, Me.pnlSSSegunda, Me.pnlSSTerca, Me.TextBox1})
        Me.PainelSemSabado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.PainelSemSabado.Name = "PainelSemSabado"
        Me.PainelSemSabado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.978261947631836R), Telerik.Reporting.Drawing.Unit.Cm(1.1633723974227905R))
        Me.PainelSemSabado.Style.BackgroundColor = System.Drawing.Color.White
        Me.PainelSemSabado.Style.BorderColor.Default = System.Drawing.Color.White
        Me.PainelSemSabado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelSemSabado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelSemSabado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelSemSabado.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.PainelSemSabado.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.PainelSemSabado.Style.Color = System.Drawing.Color.Navy
        Me.PainelSemSabado.Style.Font.Name = "Berlin Sans FB"
        Me.PainelSemSabado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.PainelSemSabado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pnlSSSexta
        '
        Me.pnlSSSexta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlSSSexta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.TextBox23, Me.TextBox21})
        Me.pnlSSSexta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.850095748901367R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlSSSexta.Name = "pnlSSSexta"
        Me.pnlSSSexta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.128166437149048R), Telerik.Reporting.Drawing.Unit.Cm(1.1633723974227905R))
        Me.pnlSSSexta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlSSSexta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlSSSexta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSexta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSexta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSexta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSexta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSSexta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSSexta.Style.Color = System.Drawing.Color.Navy
        Me.pnlSSSexta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlSSSexta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlSSSexta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox19
        '
        Me.TextBox19.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.128166437149048R), Telerik.Reporting.Drawing.Unit.Cm(0.2897006571292877R))
        Me.TextBox19.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox19.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox19.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox19.Style.Color = System.Drawing.Color.Black
        Me.TextBox19.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox19.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox19.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox19.Value = "= Fields.sextafeira_Disciplina_Cargo"
        '
        'TextBox23
        '
        Me.TextBox23.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8705010414123535R))
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.128166437149048R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox23.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox23.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox23.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox23.Style.Color = System.Drawing.Color.Black
        Me.TextBox23.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox23.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox23.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox23.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox23.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox23.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox23.Value = "= Fields.sextafeira_Turma"
        '
        'TextBox21
        '
        Me.TextBox21.CanGrow = True
        Me.TextBox21.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2897006571292877R))
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.128166437149048R), Telerik.Reporting.Drawing.Unit.Cm(0.5808004140853882R))
        Me.TextBox21.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox21.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox21.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox21.Style.Color = System.Drawing.Color.Navy
        Me.TextBox21.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox21.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox21.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox21.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox21.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox21.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox21.Value = "= Fields.sextafeira_Professor"
        '
        'pnlSSQuinta
        '
        Me.pnlSSQuinta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlSSQuinta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox15, Me.TextBox18, Me.TextBox17})
        Me.pnlSSQuinta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699700355529785R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlSSQuinta.Name = "pnlSSQuinta"
        Me.pnlSSQuinta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.1633720397949219R))
        Me.pnlSSQuinta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlSSQuinta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlSSQuinta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuinta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuinta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuinta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuinta.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSQuinta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSQuinta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSQuinta.Style.Color = System.Drawing.Color.Navy
        Me.pnlSSQuinta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlSSQuinta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlSSQuinta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox15
        '
        Me.TextBox15.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.2900001108646393R))
        Me.TextBox15.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox15.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox15.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox15.Style.Color = System.Drawing.Color.Black
        Me.TextBox15.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox15.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox15.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "= Fields.quintafeira_Disciplina_Cargo"
        '
        'TextBox18
        '
        Me.TextBox18.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8705008029937744R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox18.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox18.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox18.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox18.Style.Color = System.Drawing.Color.Black
        Me.TextBox18.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox18.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox18.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "= Fields.quintafeira_Turma"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = True
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2900001108646393R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.580500602722168R))
        Me.TextBox17.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox17.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox17.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox17.Style.Color = System.Drawing.Color.Navy
        Me.TextBox17.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox17.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox17.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox17.Value = "= Fields.quintafeira_Professor"
        '
        'pnlSSQuarta
        '
        Me.pnlSSQuarta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlSSQuarta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox10, Me.TextBox14, Me.TextBox13})
        Me.pnlSSQuarta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.54949951171875R), Telerik.Reporting.Drawing.Unit.Cm(0.00029929267475381494R))
        Me.pnlSSQuarta.Name = "pnlSSQuarta"
        Me.pnlSSQuarta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.1630725860595703R))
        Me.pnlSSQuarta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlSSQuarta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlSSQuarta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuarta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuarta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuarta.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSQuarta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSQuarta.Style.Color = System.Drawing.Color.Navy
        Me.pnlSSQuarta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlSSQuarta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlSSQuarta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox10
        '
        Me.TextBox10.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.28970077633857727R))
        Me.TextBox10.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox10.Style.Color = System.Drawing.Color.Black
        Me.TextBox10.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox10.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.quartafeira_Disciplina_Cargo"
        '
        'TextBox14
        '
        Me.TextBox14.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8702012300491333R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox14.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox14.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox14.Style.Color = System.Drawing.Color.Black
        Me.TextBox14.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox14.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.quartafeira_Turma"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = True
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.28970077633857727R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5805004835128784R))
        Me.TextBox13.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.Color = System.Drawing.Color.Navy
        Me.TextBox13.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox13.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.quartafeira_Professor"
        '
        'pnlSSSegunda
        '
        Me.pnlSSSegunda.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlSSSegunda.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox3})
        Me.pnlSSSegunda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2302000522613525R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlSSSegunda.Name = "pnlSSSegunda"
        Me.pnlSSSegunda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(1.1633720397949219R))
        Me.pnlSSSegunda.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlSSSegunda.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlSSSegunda.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSegunda.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSegunda.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSegunda.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSSegunda.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSSegunda.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSSegunda.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSSegunda.Style.Color = System.Drawing.Color.Navy
        Me.pnlSSSegunda.Style.Font.Name = "Berlin Sans FB"
        Me.pnlSSSegunda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlSSSegunda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox2
        '
        Me.TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox2.Style.Color = System.Drawing.Color.Black
        Me.TextBox2.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.segundafeira_Disciplina_Cargo"
        '
        'TextBox4
        '
        Me.TextBox4.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.8705008029937744R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox4.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox4.Style.Color = System.Drawing.Color.Black
        Me.TextBox4.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox4.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox4.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.segundafeira_Turma"
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = True
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1500000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5805007219314575R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "= Fields.segundafeira_Professor"
        '
        'pnlSSTerca
        '
        Me.pnlSSTerca.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlSSTerca.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox9, Me.TextBox8})
        Me.pnlSSTerca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.380400657653809R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlSSTerca.Name = "pnlSSTerca"
        Me.pnlSSTerca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1688990592956543R), Telerik.Reporting.Drawing.Unit.Cm(1.1633720397949219R))
        Me.pnlSSTerca.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlSSTerca.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlSSTerca.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSTerca.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSTerca.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSTerca.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlSSTerca.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlSSTerca.Style.Color = System.Drawing.Color.Navy
        Me.pnlSSTerca.Style.Font.Name = "Berlin Sans FB"
        Me.pnlSSTerca.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlSSTerca.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox6
        '
        Me.TextBox6.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1687984466552734R), Telerik.Reporting.Drawing.Unit.Cm(0.2900001108646393R))
        Me.TextBox6.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox6.Style.Color = System.Drawing.Color.Black
        Me.TextBox6.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox6.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox6.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.tercafeira_Disciplina_Cargo"
        '
        'TextBox9
        '
        Me.TextBox9.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8705008029937744R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1687984466552734R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.tercafeira_Turma"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = True
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2900001108646393R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.1688990592956543R), Telerik.Reporting.Drawing.Unit.Cm(0.580500602722168R))
        Me.TextBox8.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.tercafeira_Professor"
        '
        'TextBox1
        '
        Me.TextBox1.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.230100154876709R), Telerik.Reporting.Drawing.Unit.Cm(1.1633720397949219R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.Horas"
        '
        'PainelComSabado
        '
        Me.PainelComSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pnlCSQuinta, Me.pnlCSQuarta, Me.pnlCSSegunda, Me.pnlCSTerca, Me.pnlCSSexta, Me.pnlCSSabado, Me.TextBox36})
        Me.PainelComSabado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1184897036619077E-07R))
        Me.PainelComSabado.Name = "PainelComSabado"
        Me.PainelComSabado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.97826385498047R), Telerik.Reporting.Drawing.Unit.Cm(1.1671316623687744R))
        Me.PainelComSabado.Style.BackgroundColor = System.Drawing.Color.White
        Me.PainelComSabado.Style.BorderColor.Default = System.Drawing.Color.White
        Me.PainelComSabado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelComSabado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelComSabado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.PainelComSabado.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.PainelComSabado.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.PainelComSabado.Style.Color = System.Drawing.Color.Navy
        Me.PainelComSabado.Style.Font.Name = "Berlin Sans FB"
        Me.PainelComSabado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.PainelComSabado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pnlCSQuinta
        '
        Me.pnlCSQuinta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSQuinta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.TextBox32, Me.TextBox31})
        Me.pnlCSQuinta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.603764533996582R), Telerik.Reporting.Drawing.Unit.Cm(0.0006007385090924799R))
        Me.pnlCSQuinta.Name = "pnlCSQuinta"
        Me.pnlCSQuinta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8016533851623535R), Telerik.Reporting.Drawing.Unit.Cm(1.1664307117462158R))
        Me.pnlCSQuinta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSQuinta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSQuinta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuinta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuinta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuinta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuinta.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSQuinta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSQuinta.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSQuinta.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSQuinta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSQuinta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSQuinta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox30
        '
        Me.TextBox30.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8016533851623535R), Telerik.Reporting.Drawing.Unit.Cm(0.2893991470336914R))
        Me.TextBox30.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox30.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox30.Style.Color = System.Drawing.Color.Black
        Me.TextBox30.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox30.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox30.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "= Fields.quintafeira_Disciplina_Cargo"
        '
        'TextBox32
        '
        Me.TextBox32.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8735593557357788R))
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8016533851623535R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox32.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox32.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox32.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox32.Style.Color = System.Drawing.Color.Black
        Me.TextBox32.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox32.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox32.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox32.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox32.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox32.Value = "= Fields.quintafeira_Turma"
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = True
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2893991470336914R))
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8016533851623535R), Telerik.Reporting.Drawing.Unit.Cm(0.5841602087020874R))
        Me.TextBox31.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox31.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox31.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox31.Style.Color = System.Drawing.Color.Navy
        Me.TextBox31.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox31.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox31.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox31.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox31.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox31.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox31.Value = "= Fields.quintafeira_Professor"
        '
        'pnlCSQuarta
        '
        Me.pnlCSQuarta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSQuarta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox33, Me.TextBox35, Me.TextBox34})
        Me.pnlCSQuarta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.804281234741211R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlCSQuarta.Name = "pnlCSQuarta"
        Me.pnlCSQuarta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(1.1670304536819458R))
        Me.pnlCSQuarta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSQuarta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSQuarta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuarta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuarta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuarta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSQuarta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSQuarta.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSQuarta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSQuarta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSQuarta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox33
        '
        Me.TextBox33.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(0.28999990224838257R))
        Me.TextBox33.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox33.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox33.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox33.Style.Color = System.Drawing.Color.Black
        Me.TextBox33.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox33.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox33.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox33.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox33.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox33.Value = "=Fields.quartafeira_Disciplina_Cargo"
        '
        'TextBox35
        '
        Me.TextBox35.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox35.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8741590976715088R))
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox35.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox35.Style.Color = System.Drawing.Color.Black
        Me.TextBox35.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox35.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox35.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.Value = "= Fields.quartafeira_Turma"
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = True
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.28999990224838257R))
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(0.584159255027771R))
        Me.TextBox34.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox34.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox34.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox34.Style.Color = System.Drawing.Color.Navy
        Me.TextBox34.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox34.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox34.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox34.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox34.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox34.Value = "= Fields.quartafeira_Professor"
        '
        'pnlCSSegunda
        '
        Me.pnlCSSegunda.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSSegunda.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox37, Me.TextBox39, Me.TextBox38})
        Me.pnlCSSegunda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.2044975757598877R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlCSSegunda.Name = "pnlCSSegunda"
        Me.pnlCSSegunda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.800100088119507R), Telerik.Reporting.Drawing.Unit.Cm(1.1671310663223267R))
        Me.pnlCSSegunda.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSSegunda.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSSegunda.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSegunda.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSegunda.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSegunda.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSegunda.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSegunda.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSegunda.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSegunda.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSSegunda.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSSegunda.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSSegunda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox37
        '
        Me.TextBox37.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.800100088119507R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.TextBox37.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox37.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox37.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox37.Style.Color = System.Drawing.Color.Black
        Me.TextBox37.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox37.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox37.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox37.Value = "= Fields.segundafeira_Disciplina_Cargo"
        '
        'TextBox39
        '
        Me.TextBox39.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8742597103118896R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.800100088119507R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox39.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox39.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox39.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox39.Style.Color = System.Drawing.Color.Black
        Me.TextBox39.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox39.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox39.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Fields.segundafeira_Turma"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = True
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.28999999165534973R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.800100088119507R), Telerik.Reporting.Drawing.Unit.Cm(0.5842596888542175R))
        Me.TextBox38.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox38.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox38.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox38.Style.Color = System.Drawing.Color.Navy
        Me.TextBox38.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox38.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox38.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Fields.segundafeira_Professor"
        '
        'pnlCSTerca
        '
        Me.pnlCSTerca.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSTerca.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.TextBox43, Me.TextBox41})
        Me.pnlCSTerca.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.004697799682617R), Telerik.Reporting.Drawing.Unit.Cm(0.0007008615648373961R))
        Me.pnlCSTerca.Name = "pnlCSTerca"
        Me.pnlCSTerca.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7993836402893066R), Telerik.Reporting.Drawing.Unit.Cm(1.1664307117462158R))
        Me.pnlCSTerca.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSTerca.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSTerca.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSTerca.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSTerca.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSTerca.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSTerca.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSTerca.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSTerca.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSTerca.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSTerca.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox40
        '
        Me.TextBox40.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(0.2892996072769165R))
        Me.TextBox40.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox40.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox40.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox40.Style.Color = System.Drawing.Color.Black
        Me.TextBox40.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox40.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox40.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "= Fields.tercafeira_Disciplina_Cargo"
        '
        'TextBox43
        '
        Me.TextBox43.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8735593557357788R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.799283504486084R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox43.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox43.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox43.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox43.Style.Color = System.Drawing.Color.Black
        Me.TextBox43.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox43.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox43.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox43.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox43.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox43.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox43.Value = "= Fields.tercafeira_Turma"
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = True
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2892996072769165R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7993836402893066R), Telerik.Reporting.Drawing.Unit.Cm(0.5842597484588623R))
        Me.TextBox41.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox41.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox41.Style.Color = System.Drawing.Color.Navy
        Me.TextBox41.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox41.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox41.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "= Fields.tercafeira_Professor"
        '
        'pnlCSSexta
        '
        Me.pnlCSSexta.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSSexta.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox25, Me.TextBox28, Me.TextBox27})
        Me.pnlCSSexta.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.405618667602539R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlCSSexta.Name = "pnlCSSexta"
        Me.pnlCSSexta.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7892842292785645R), Telerik.Reporting.Drawing.Unit.Cm(1.166013240814209R))
        Me.pnlCSSexta.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSSexta.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSSexta.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSexta.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSexta.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSexta.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSexta.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSexta.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSSexta.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSSexta.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSSexta.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox25
        '
        Me.TextBox25.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7892842292785645R), Telerik.Reporting.Drawing.Unit.Cm(0.2901000380516052R))
        Me.TextBox25.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox25.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox25.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox25.Style.Color = System.Drawing.Color.Black
        Me.TextBox25.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox25.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox25.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox25.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox25.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox25.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox25.Value = "= Fields.sextafeira_Disciplina_Cargo"
        '
        'TextBox28
        '
        Me.TextBox28.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.873141884803772R))
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7892842292785645R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox28.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox28.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox28.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox28.Style.Color = System.Drawing.Color.Black
        Me.TextBox28.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox28.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox28.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox28.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox28.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox28.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox28.Value = "= Fields.sextafeira_Turma"
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = True
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2901000380516052R))
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.7892842292785645R), Telerik.Reporting.Drawing.Unit.Cm(0.5830419063568115R))
        Me.TextBox27.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox27.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox27.Style.Color = System.Drawing.Color.Navy
        Me.TextBox27.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox27.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox27.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox27.Value = "= Fields.sextafeira_Professor"
        '
        'pnlCSSabado
        '
        Me.pnlCSSabado.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.pnlCSSabado.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.TextBox46, Me.TextBox45})
        Me.pnlCSSabado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.19510269165039R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.pnlCSSabado.Name = "pnlCSSabado"
        Me.pnlCSSabado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.783160448074341R), Telerik.Reporting.Drawing.Unit.Cm(1.1668143272399902R))
        Me.pnlCSSabado.Style.BackgroundColor = System.Drawing.Color.White
        Me.pnlCSSabado.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.pnlCSSabado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSabado.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSabado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSabado.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.pnlCSSabado.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSabado.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.pnlCSSabado.Style.Color = System.Drawing.Color.Navy
        Me.pnlCSSabado.Style.Font.Name = "Berlin Sans FB"
        Me.pnlCSSabado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.pnlCSSabado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'TextBox44
        '
        Me.TextBox44.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.783160448074341R), Telerik.Reporting.Drawing.Unit.Cm(0.2901000380516052R))
        Me.TextBox44.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox44.Style.Color = System.Drawing.Color.Black
        Me.TextBox44.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox44.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox44.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.sabado_Disciplina_Cargo"
        '
        'TextBox46
        '
        Me.TextBox46.Anchoring = Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.8739429712295532R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.783160448074341R), Telerik.Reporting.Drawing.Unit.Cm(0.2928713262081146R))
        Me.TextBox46.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.Color = System.Drawing.Color.Black
        Me.TextBox46.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0!)
        Me.TextBox46.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox46.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(1.0!)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.sabado_Turma"
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = True
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2901000380516052R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.783160448074341R), Telerik.Reporting.Drawing.Unit.Cm(0.5838429927825928R))
        Me.TextBox45.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox45.Style.Color = System.Drawing.Color.Navy
        Me.TextBox45.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0!)
        Me.TextBox45.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox45.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0!)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= Fields.sabado_Professor"
        '
        'TextBox36
        '
        Me.TextBox36.Anchoring = Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Bottom
        Me.TextBox36.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2042973041534424R), Telerik.Reporting.Drawing.Unit.Cm(1.1664308309555054R))
        Me.TextBox36.Style.BackgroundColor = System.Drawing.Color.White
        Me.TextBox36.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox36.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox36.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox36.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox36.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox36.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox36.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.TextBox36.Style.Color = System.Drawing.Color.Black
        Me.TextBox36.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox36.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox36.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox36.Value = "= Fields.Horas"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.4000000953674316R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.Shape1, Me.Shape2, Me.pbLogoCentral, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtSala, Me.TextBox47})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.600000023841858R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.000199556350708R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.1326916217803955R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.572500228881836R), Telerik.Reporting.Drawing.Unit.Cm(0.012500043958425522R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.73729133605957R), Telerik.Reporting.Drawing.Unit.Cm(0.012500043958425522R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.012500043958425522R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtSala
        '
        Me.txtSala.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.txtSala.Name = "txtSala"
        Me.txtSala.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.29979944229126R), Telerik.Reporting.Drawing.Unit.Cm(0.6152091026306152R))
        Me.txtSala.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtSala.Style.Color = System.Drawing.Color.White
        Me.txtSala.Style.Font.Bold = True
        Me.txtSala.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.txtSala.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0!)
        Me.txtSala.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.txtSala.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtSala.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSala.Value = ""
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.302350997924805R), Telerik.Reporting.Drawing.Unit.Cm(2.4998998641967773R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.700096130371094R), Telerik.Reporting.Drawing.Unit.Cm(0.6152091026306152R))
        Me.TextBox47.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox47.Style.Color = System.Drawing.Color.White
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox47.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0!)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.detail.Name = "detail"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.5R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox66, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola, Me.txtIDRelatorio})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox66
        '
        Me.TextBox66.Format = "{0:d}"
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0533323287963867R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.TextBox66.Style.Color = System.Drawing.Color.Gray
        Me.TextBox66.Style.Font.Bold = False
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "Impresso em: {Now()}"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.9027083516120911R))
        Me.txtMoradaEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtMoradaEscola.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtMoradaEscola.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMoradaEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(1.0533323287963867R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.495026588439941R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.4977075457572937R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.99666690826416R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(6.308157995960073E-09R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.996683120727539R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.txtTelfEscola.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtTelfEscola.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.308157995960073E-09R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.txtIDRelatorio.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5!)
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0!)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.ComSabado
        group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Semana"))
        group1.Name = "ComSabado"
        group2.GroupFooter = Me.groupFooterSection1
        group2.GroupHeader = Me.SemSabado
        group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Semana"))
        group2.Name = "SemSabado"
        group3.GroupFooter = Me.groupFooterSection2
        group3.GroupHeader = Me.groupHeaderSection
        group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Horas"))
        group3.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2, group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.ComSabado, Me.groupFooterSection, Me.SemSabado, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "EB183"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0!)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.00244903564453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
