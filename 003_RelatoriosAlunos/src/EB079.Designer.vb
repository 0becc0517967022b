Namespace Relatorios.Alunos
Partial Public Class EB079
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EB079))
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox134 = New Telerik.Reporting.TextBox()
        Me.TextBox135 = New Telerik.Reporting.TextBox()
        Me.TextBox136 = New Telerik.Reporting.TextBox()
        Me.TextBox148 = New Telerik.Reporting.TextBox()
        Me.txtDisc7 = New Telerik.Reporting.TextBox()
        Me.txtDisc6 = New Telerik.Reporting.TextBox()
        Me.txtDisc5 = New Telerik.Reporting.TextBox()
        Me.txtDisc4 = New Telerik.Reporting.TextBox()
        Me.txtDisc3 = New Telerik.Reporting.TextBox()
        Me.txtDisc2 = New Telerik.Reporting.TextBox()
        Me.txtDisc1 = New Telerik.Reporting.TextBox()
        Me.TextBox156 = New Telerik.Reporting.TextBox()
        Me.TextBox157 = New Telerik.Reporting.TextBox()
        Me.TextBox158 = New Telerik.Reporting.TextBox()
        Me.TextBox159 = New Telerik.Reporting.TextBox()
        Me.TextBox160 = New Telerik.Reporting.TextBox()
        Me.TextBox162 = New Telerik.Reporting.TextBox()
        Me.TextBox163 = New Telerik.Reporting.TextBox()
        Me.TextBox165 = New Telerik.Reporting.TextBox()
        Me.TextBox167 = New Telerik.Reporting.TextBox()
        Me.TextBox168 = New Telerik.Reporting.TextBox()
        Me.TextBox169 = New Telerik.Reporting.TextBox()
        Me.TextBox170 = New Telerik.Reporting.TextBox()
        Me.TextBox166 = New Telerik.Reporting.TextBox()
        Me.TextBox164 = New Telerik.Reporting.TextBox()
        Me.TextBox161 = New Telerik.Reporting.TextBox()
        Me.txtDisc8 = New Telerik.Reporting.TextBox()
        Me.txtDisc9 = New Telerik.Reporting.TextBox()
        Me.txtDisc10 = New Telerik.Reporting.TextBox()
        Me.TextBox174 = New Telerik.Reporting.TextBox()
        Me.TextBox175 = New Telerik.Reporting.TextBox()
        Me.TextBox176 = New Telerik.Reporting.TextBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.TextBox180 = New Telerik.Reporting.TextBox()
        Me.txtDisc11 = New Telerik.Reporting.TextBox()
        Me.txtDisc12 = New Telerik.Reporting.TextBox()
        Me.txtDisc13 = New Telerik.Reporting.TextBox()
        Me.txtDisc14 = New Telerik.Reporting.TextBox()
        Me.txtDisc15 = New Telerik.Reporting.TextBox()
        Me.txtDisc16 = New Telerik.Reporting.TextBox()
        Me.txtDisc17 = New Telerik.Reporting.TextBox()
        Me.TextBox188 = New Telerik.Reporting.TextBox()
        Me.txtDisc18 = New Telerik.Reporting.TextBox()
        Me.txtDisc19 = New Telerik.Reporting.TextBox()
        Me.TextBox191 = New Telerik.Reporting.TextBox()
        Me.TextBox192 = New Telerik.Reporting.TextBox()
        Me.TextBox193 = New Telerik.Reporting.TextBox()
        Me.TextBox194 = New Telerik.Reporting.TextBox()
        Me.TextBox195 = New Telerik.Reporting.TextBox()
        Me.TextBox196 = New Telerik.Reporting.TextBox()
        Me.TextBox197 = New Telerik.Reporting.TextBox()
        Me.TextBox198 = New Telerik.Reporting.TextBox()
        Me.TextBox199 = New Telerik.Reporting.TextBox()
        Me.TextBox200 = New Telerik.Reporting.TextBox()
        Me.TextBox201 = New Telerik.Reporting.TextBox()
        Me.TextBox202 = New Telerik.Reporting.TextBox()
        Me.TextBox203 = New Telerik.Reporting.TextBox()
        Me.TextBox204 = New Telerik.Reporting.TextBox()
        Me.TextBox205 = New Telerik.Reporting.TextBox()
        Me.TextBox206 = New Telerik.Reporting.TextBox()
        Me.TextBox207 = New Telerik.Reporting.TextBox()
        Me.TextBox208 = New Telerik.Reporting.TextBox()
        Me.TextBox209 = New Telerik.Reporting.TextBox()
        Me.htmlLegenda = New Telerik.Reporting.HtmlTextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.txtAbcense13 = New Telerik.Reporting.TextBox()
        Me.Textbox14 = New Telerik.Reporting.TextBox()
        Me.txtAbcense15 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.txtAbcense20 = New Telerik.Reporting.TextBox()
        Me.TextBox21 = New Telerik.Reporting.TextBox()
        Me.txtAbcense24 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.txtAbcense27 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtAbcense32 = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.txtAbcense34 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox38 = New Telerik.Reporting.TextBox()
        Me.txtAbcense40 = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.txtAbcense45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.txtAbcense47 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.txtAbcense50 = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.txtAbcense52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtAbcense54 = New Telerik.Reporting.TextBox()
        Me.TextBox57 = New Telerik.Reporting.TextBox()
        Me.txtAbcense58 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtAbcense65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txtAbcense68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.txtAbcense70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.txtAbcense74 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.txtAbcense77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeOrgaoGestao = New Telerik.Reporting.TextBox()
        Me.txtDT = New Telerik.Reporting.TextBox()
        Me.txtTituloDocente = New Telerik.Reporting.TextBox()
        Me.txtOrgaoGestao = New Telerik.Reporting.TextBox()
        Me.TextBox142 = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.TextBox144 = New Telerik.Reporting.TextBox()
        Me.txtTituloSecretario = New Telerik.Reporting.TextBox()
        Me.txtSecretario = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtTituloReport = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivoPeriodoAnoTurma = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtEscola = New Telerik.Reporting.TextBox()
        Me.txtCursoCEF = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4000998735427856R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox128, Me.TextBox125, Me.TextBox130, Me.TextBox131, Me.TextBox132, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox148, Me.txtDisc7, Me.txtDisc6, Me.txtDisc5, Me.txtDisc4, Me.txtDisc3, Me.txtDisc2, Me.txtDisc1, Me.TextBox156, Me.TextBox157, Me.TextBox158, Me.TextBox159, Me.TextBox160, Me.TextBox162, Me.TextBox163, Me.TextBox165, Me.TextBox167, Me.TextBox168, Me.TextBox169, Me.TextBox170, Me.TextBox166, Me.TextBox164, Me.TextBox161, Me.txtDisc8, Me.txtDisc9, Me.txtDisc10, Me.TextBox174, Me.TextBox175, Me.TextBox176, Me.TextBox177, Me.TextBox178, Me.TextBox179, Me.TextBox180, Me.txtDisc11, Me.txtDisc12, Me.txtDisc13, Me.txtDisc14, Me.txtDisc15, Me.txtDisc16, Me.txtDisc17, Me.TextBox188, Me.txtDisc18, Me.txtDisc19, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox196, Me.TextBox197, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox202, Me.TextBox203, Me.TextBox204, Me.TextBox205, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'TextBox128
        '
        Me.TextBox128.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943R))
        Me.TextBox128.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox128.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.Color = System.Drawing.Color.Navy
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.StyleName = ""
        Me.TextBox128.Value = "NOME"
        '
        'TextBox125
        '
        Me.TextBox125.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9999993443489075R), Telerik.Reporting.Drawing.Unit.Cm(1.399999737739563R))
        Me.TextBox125.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.Color = System.Drawing.Color.Navy
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "Nº Matric."
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.100900650024414R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1253762245178223R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = "COMP. PRÁTICA"
        '
        'TextBox131
        '
        Me.TextBox131.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.000700950622559R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.100000858306885R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox131.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox131.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox131.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.Color = System.Drawing.Color.Navy
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.StyleName = ""
        Me.TextBox131.Value = "COMP. TECNOLÓGICA"
        '
        'TextBox132
        '
        Me.TextBox132.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.100500106811523R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox132.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox132.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.Color = System.Drawing.Color.Navy
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.StyleName = ""
        Me.TextBox132.Value = "COMP. CIENTÍFICA"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.000300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.09999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.TextBox134.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox134.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox134.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox134.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox134.Style.Color = System.Drawing.Color.Navy
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox134.Value = "COMP. SOCIOCULTURAL"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.226076126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2645838260650635R), Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943R))
        Me.TextBox135.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox135.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox135.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox135.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox135.Style.Color = System.Drawing.Color.Navy
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox135.StyleName = ""
        Me.TextBox135.Value = "CLASSIF. FINAL"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.490859985351562R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.130889654159546R), Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943R))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox136.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox136.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox136.Style.Color = System.Drawing.Color.Navy
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.StyleName = ""
        Me.TextBox136.Value = "Averbamentos"
        '
        'TextBox148
        '
        Me.TextBox148.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(26.621950149536133R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox148.Name = "TextBox148"
        Me.TextBox148.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0777506828308105R), Telerik.Reporting.Drawing.Unit.Cm(1.3999993801116943R))
        Me.TextBox148.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox148.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox148.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox148.Style.Color = System.Drawing.Color.Navy
        Me.TextBox148.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox148.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox148.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox148.StyleName = ""
        Me.TextBox148.Value = "N.º Proc."
        '
        'txtDisc7
        '
        Me.txtDisc7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.819875717163086R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc7.Multiline = False
        Me.txtDisc7.Name = "txtDisc7"
        Me.txtDisc7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc7.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc7.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc7.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc7.StyleName = ""
        Me.txtDisc7.Value = ""
        '
        'txtDisc6
        '
        Me.txtDisc6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.019675254821777R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc6.Multiline = False
        Me.txtDisc6.Name = "txtDisc6"
        Me.txtDisc6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc6.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc6.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc6.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc6.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc6.StyleName = ""
        Me.txtDisc6.Value = ""
        '
        'txtDisc5
        '
        Me.txtDisc5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.219475746154785R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc5.Multiline = False
        Me.txtDisc5.Name = "txtDisc5"
        Me.txtDisc5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc5.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc5.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc5.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc5.StyleName = ""
        Me.txtDisc5.Value = ""
        '
        'txtDisc4
        '
        Me.txtDisc4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.419275283813477R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc4.Multiline = False
        Me.txtDisc4.Name = "txtDisc4"
        Me.txtDisc4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc4.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc4.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc4.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc4.StyleName = ""
        Me.txtDisc4.Value = ""
        '
        'txtDisc3
        '
        Me.txtDisc3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.600700378417969R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc3.Multiline = False
        Me.txtDisc3.Name = "txtDisc3"
        Me.txtDisc3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc3.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc3.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc3.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc3.StyleName = ""
        Me.txtDisc3.Value = ""
        '
        'txtDisc2
        '
        Me.txtDisc2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.800500392913818R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc2.Multiline = False
        Me.txtDisc2.Name = "txtDisc2"
        Me.txtDisc2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc2.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc2.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc2.StyleName = ""
        Me.txtDisc2.Value = ""
        '
        'txtDisc1
        '
        Me.txtDisc1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.000300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.5003005266189575R))
        Me.txtDisc1.Multiline = False
        Me.txtDisc1.Name = "txtDisc1"
        Me.txtDisc1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.49999991059303284R))
        Me.txtDisc1.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc1.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc1.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc1.StyleName = ""
        Me.txtDisc1.Value = ""
        '
        'TextBox156
        '
        Me.TextBox156.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.620875358581543R), Telerik.Reporting.Drawing.Unit.Cm(0.5001002550125122R))
        Me.TextBox156.Name = "TextBox156"
        Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.8999995589256287R))
        Me.TextBox156.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox156.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox156.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox156.Style.Color = System.Drawing.Color.Navy
        Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox156.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox156.StyleName = ""
        Me.TextBox156.Value = "CF"
        '
        'TextBox157
        '
        Me.TextBox157.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.220675468444824R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox157.Name = "TextBox157"
        Me.TextBox157.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox157.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox157.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox157.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox157.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox157.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox157.Style.Color = System.Drawing.Color.Navy
        Me.TextBox157.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox157.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox157.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox157.StyleName = ""
        Me.TextBox157.Value = "N"
        '
        'TextBox158
        '
        Me.TextBox158.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.820475578308105R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox158.Name = "TextBox158"
        Me.TextBox158.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox158.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox158.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox158.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox158.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox158.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox158.Style.Color = System.Drawing.Color.Navy
        Me.TextBox158.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox158.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox158.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox158.StyleName = ""
        Me.TextBox158.Value = "F"
        '
        'TextBox159
        '
        Me.TextBox159.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.420275688171387R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox159.Name = "TextBox159"
        Me.TextBox159.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox159.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox159.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox159.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox159.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox159.Style.Color = System.Drawing.Color.Navy
        Me.TextBox159.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox159.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox159.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox159.StyleName = ""
        Me.TextBox159.Value = "N"
        '
        'TextBox160
        '
        Me.TextBox160.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.020074844360352R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox160.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox160.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox160.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox160.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox160.Style.Color = System.Drawing.Color.Navy
        Me.TextBox160.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox160.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox160.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox160.StyleName = ""
        Me.TextBox160.Value = "F"
        '
        'TextBox162
        '
        Me.TextBox162.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.219675064086914R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox162.Name = "TextBox162"
        Me.TextBox162.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox162.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox162.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox162.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox162.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox162.Style.Color = System.Drawing.Color.Navy
        Me.TextBox162.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox162.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox162.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox162.StyleName = ""
        Me.TextBox162.Value = "F"
        '
        'TextBox163
        '
        Me.TextBox163.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.819475173950195R), Telerik.Reporting.Drawing.Unit.Cm(1.0000996589660645R))
        Me.TextBox163.Name = "TextBox163"
        Me.TextBox163.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R), Telerik.Reporting.Drawing.Unit.Cm(0.39999958872795105R))
        Me.TextBox163.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox163.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox163.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox163.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox163.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox163.Style.Color = System.Drawing.Color.Navy
        Me.TextBox163.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox163.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox163.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox163.StyleName = ""
        Me.TextBox163.Value = "N"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
End Namespace
