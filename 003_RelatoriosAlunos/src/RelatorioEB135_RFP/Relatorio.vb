Namespace Relatorios.Alunos.RelatorioEB135_RFP
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()

        '
        'TextBox288
        '
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox288.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.Value = "Nº Alunos Ano"
        '
        'TextBox289
        '
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox289.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.StyleName = ""
        Me.TextBox289.Value = "Média Turma"
        '
        'TextBox290
        '
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.StyleName = ""
        Me.TextBox290.Value = "Média    Ano"
        '
        'TextBox291
        '
        Me.TextBox291.Name = "TextBox291"
        Me.TextBox291.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.499999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.8202082514762878R))
        Me.TextBox291.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox291.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox291.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox291.Style.Color = System.Drawing.Color.Navy
        Me.TextBox291.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox291.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox291.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox291.StyleName = ""
        Me.TextBox291.Value = "Desvio"
        '
        'TextBox252
        '
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0099996328353882R), Telerik.Reporting.Drawing.Unit.Cm(1.5573956966400146R))
        Me.TextBox252.Style.Color = System.Drawing.Color.Navy
        Me.TextBox252.Style.Font.Bold = True
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox252.Value = "=Fields.alinea"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(88.99799346923828R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.Panel5, Me.TextBox54, Me.TextBox55, Me.Panel20, Me.Table1})
        Me.groupHeaderSection1.KeepTogether = True
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.573540687561035R), Telerik.Reporting.Drawing.Unit.Cm(0.32332488894462585R))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "QUADRO 1 - Distribuição de avaliações por disciplina (Apenas notas quantitativas)"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox52, Me.TextBox53})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.943889141082764R), Telerik.Reporting.Drawing.Unit.Cm(3.6883418560028076R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.973398685455322R), Telerik.Reporting.Drawing.Unit.Cm(0.939900815486908R))
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.06427067518234253R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1908656358718872R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox44.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox44.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox44.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox44.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalClassif1"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5300710201263428R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1908645629882812R), Telerik.Reporting.Drawing.Unit.Cm(0.33315470814704895R))
        Me.TextBox45.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox45.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox45.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox45.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalPencent1"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1910663843154907R), Telerik.Reporting.Drawing.Unit.Cm(0.06427040696144104R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2087337970733643R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox46.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalClassif2"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.06427040696144104R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1908656358718872R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox47.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox47.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox47.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox47.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalClassif3"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5910661220550537R), Telerik.Reporting.Drawing.Unit.Cm(0.06427040696144104R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.191065788269043R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox48.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox48.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox48.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalClassif4"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.782332897186279R), Telerik.Reporting.Drawing.Unit.Cm(0.06427040696144104R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1909657716751099R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox49.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalClassif5"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.782332420349121R), Telerik.Reporting.Drawing.Unit.Cm(0.530070960521698R))
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1909657716751099R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox50.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox50.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox50.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox50.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox50.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox50.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalPencent5"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.59106707572937R), Telerik.Reporting.Drawing.Unit.Cm(0.530070960521698R))
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.190423846244812R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox51.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox51.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox51.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox51.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox51.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox51.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox51.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox51.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalPencent4"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.3999996185302734R), Telerik.Reporting.Drawing.Unit.Cm(0.530070960521698R))
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1908661127090454R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox52.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox52.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox52.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox52.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox52.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox52.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox52.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox52.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalPencent3"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.1912660598754883R), Telerik.Reporting.Drawing.Unit.Cm(0.530070960521698R))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2083349227905273R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.Value = "= Fields.DistribAvaliacoesPDisciplina_TotalPencent2"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.040340423583984R), Telerik.Reporting.Drawing.Unit.Cm(3.7526121139526367R))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8485113382339478R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox54.Style.Color = System.Drawing.Color.Gray
        Me.TextBox54.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox54.Value = "Total"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.040340423583984R), Telerik.Reporting.Drawing.Unit.Cm(4.21841287612915R))
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8485113382339478R), Telerik.Reporting.Drawing.Unit.Cm(0.33315497636795044R))
        Me.TextBox55.Style.Color = System.Drawing.Color.Gray
        Me.TextBox55.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox55.Value = "Percentagem"
        '
        'Panel20
        '
        Me.Panel20.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Bottom Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
        Me.Panel20.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox58, Me.TextBox59, Me.TextBox56, Me.TextBox57, Me.TextBox60})
        Me.Panel20.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(6.0996012687683105R))
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(2.0999977588653564R))
        '
        'TextBox58
        '
        Me.TextBox58.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5620833039283752R), Telerik.Reporting.Drawing.Unit.Cm(1.0000003576278687R))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2013487815856934R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Navy
        Me.TextBox58.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Color = System.Drawing.Color.Navy
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox58.Value = "TextBox56"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Navy
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.Value = " * Apenas notas quantitativas"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.099899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.TextBox56.Style.Color = System.Drawing.Color.Navy
        Me.TextBox56.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox56.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox56.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox56.Value = " a) Somatório de faltas dos alunos à disciplina "
        '
        'TextBox57
        '
        Me.TextBox57.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.600002110004425R))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5735417604446411R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.TextBox57.Style.Color = System.Drawing.Color.Navy
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.Value = " b) ="
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.9191927909851074R), Telerik.Reporting.Drawing.Unit.Cm(0.5998018980026245R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5735417604446411R), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883R))
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = " a) "
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacoesPDisciplina"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.8438897132873535R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.2000006437301636R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox13)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox20)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox28)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox35)
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox12
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group8.Name = "group8"
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        tableGroup2.Name = "tableGroup2"
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group.Name = "group"
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group1.Name = "group1"
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group2.Name = "group2"
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group3.Name = "group3"
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        tableGroup1.ChildGroups.Add(group8)
        tableGroup1.ChildGroups.Add(tableGroup2)
        tableGroup1.ChildGroups.Add(group)
        tableGroup1.ChildGroups.Add(group1)
        tableGroup1.ChildGroups.Add(group2)
        tableGroup1.ChildGroups.Add(group3)
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.Panel2
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group9.Name = "group9"
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group5.Name = "group5"
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group4.ChildGroups.Add(group9)
        group4.ChildGroups.Add(group5)
        group4.Name = "group4"
        group4.ReportItem = Me.Panel3
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group10.Name = "group10"
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group7.Name = "group7"
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        group6.ChildGroups.Add(group10)
        group6.ChildGroups.Add(group7)
        group6.Name = "group6"
        group6.ReportItem = Me.Panel4
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(group4)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.DataSource = Nothing
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox15, Me.TextBox17, Me.TextBox20, Me.TextBox22, Me.TextBox24, Me.TextBox26, Me.TextBox28, Me.TextBox31, Me.TextBox33, Me.TextBox35, Me.TextBox12, Me.Panel2, Me.Panel3, Me.Panel4})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.09999994188547134R), Telerik.Reporting.Drawing.Unit.Cm(1.9997996091842651R))
        Me.Table1.Name = "Table1"
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(CType(Nothing, String)))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.843894958496094R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Table1.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        '
        'Conditional formatting #1
        '
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table1"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule1.Style.Color = System.Drawing.Color.Navy
        '
        'Conditional formatting #2
        '
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table1"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        '
        'TextBox13
        '
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1, formattingRule2})
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.8438897132873535R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "=Fields.Disciplina"
    End Sub

End Class
End Namespace
