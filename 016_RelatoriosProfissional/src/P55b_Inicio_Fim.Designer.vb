Partial Class P55b_Inicio_Fim
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtNomeTurma = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox177 = New Telerik.Reporting.TextBox()
        Me.TextBox178 = New Telerik.Reporting.TextBox()
        Me.TextBox179 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.2999001741409302R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.9999998807907104R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox11, Me.TextBox12})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        Me.groupHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.2916189730167389R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "NOME"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.500300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.2916189730167389R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox4.Style.Color = System.Drawing.Color.Navy
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "EMPRESA"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.000500679016113R), Telerik.Reporting.Drawing.Unit.Cm(0.29171910881996155R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox5.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox5.Style.Color = System.Drawing.Color.Navy
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "MONITOR"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.500701904296875R), Telerik.Reporting.Drawing.Unit.Cm(0.2916189730167389R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.198697090148926R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox6.Style.Color = System.Drawing.Color.Navy
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "PROFESSOR ORIENTADOR"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.69959831237793R), Telerik.Reporting.Drawing.Unit.Cm(0.29171910881996155R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox11.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "INÍCIO"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.69980239868164R), Telerik.Reporting.Drawing.Unit.Cm(0.2916189730167389R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6998999118804932R))
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox12.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox12.Style.Color = System.Drawing.Color.Navy
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "FIM"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.440833330154419R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.585208892822266R), Telerik.Reporting.Drawing.Unit.Cm(0.11250019818544388R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4233333170413971R), Telerik.Reporting.Drawing.Unit.Cm(0.11250019818544388R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7000001668930054R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.3085415363311768R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.237915992736816R), Telerik.Reporting.Drawing.Unit.Cm(0.29770851135253906R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.237715721130371R), Telerik.Reporting.Drawing.Unit.Cm(0.29770851135253906R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.857916831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.29770851135253906R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.237915992736816R), Telerik.Reporting.Drawing.Unit.Cm(0.29770851135253906R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.812500238418579R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.496257781982422R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Name = "Tahoma"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.TextWrap = True
        Me.TextBox3.Value = "Relação de Alunos em Estágio"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.812500238418579R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.599799633026123R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtNomeTurma
        '
        Me.txtNomeTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.396455764770508R), Telerik.Reporting.Drawing.Unit.Cm(2.812500238418579R))
        Me.txtNomeTurma.Name = "txtNomeTurma"
        Me.txtNomeTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3033437728881836R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027R))
        Me.txtNomeTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtNomeTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeTurma.Value = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.096458435058594R), Telerik.Reporting.Drawing.Unit.Cm(2.812500238418579R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932R), Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475R))
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Turma:"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.1968897134065628R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox13, Me.TextBox14})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = False
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.BackgroundColor = System.Drawing.Color.FromArgb(235, 236, 254)
        Me.TextBox7.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox7.Multiline = False
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.500100612640381R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox7.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox7.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "= Fields.Nome"
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.BackgroundColor = System.Drawing.Color.FromArgb(235, 236, 254)
        FormattingRule2.Style.BorderColor.Left = System.Drawing.Color.Silver
        FormattingRule2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.500300407409668R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox8.Multiline = False
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.500000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox8.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox8.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = "= Fields.Empresa"
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.00059986114502R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Monitor"
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.500701904296875R), Telerik.Reporting.Drawing.Unit.Cm(0.00020024616969749331R))
        Me.TextBox10.Multiline = False
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.198697090148926R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox10.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox10.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox10.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox10.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.Prof_Orientador"
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.69959831237793R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox13.Multiline = False
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000014305114746R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox13.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox13.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox13.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox13.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = "= Fields.DataInicio"
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.00020064989803358912R))
        Me.TextBox14.Multiline = False
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000011920928955R), Telerik.Reporting.Drawing.Unit.Cm(0.49989959597587585R))
        Me.TextBox14.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox14.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = "= Fields.DataFim"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.599999189376831R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox177, Me.TextBox178, Me.TextBox179})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.5497919917106628R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.614788055419922R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(1.0525003671646118R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.610000610351562R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = "= Fields.EscolaLicenciada"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.09999994933605194R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox177
        '
        Me.TextBox177.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.93947410583496R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
        Me.TextBox177.Name = "TextBox177"
        Me.TextBox177.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox177.Style.Font.Name = "Tahoma"
        Me.TextBox177.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox177.Value = "Impresso em:"
        '
        'TextBox178
        '
        Me.TextBox178.Format = "{0:d}"
        Me.TextBox178.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.396657943725586R), Telerik.Reporting.Drawing.Unit.Cm(0.09437515586614609R))
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3031435012817383R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox178.Style.Font.Name = "Tahoma"
        Me.TextBox178.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.Value = "= Now()"
        '
        'TextBox179
        '
        Me.TextBox179.Format = "{0:t}"
        Me.TextBox179.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.396657943725586R), Telerik.Reporting.Drawing.Unit.Cm(0.6500001549720764R))
        Me.TextBox179.Name = "TextBox179"
        Me.TextBox179.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.3031435012817383R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox179.Style.Font.Name = "Tahoma"
        Me.TextBox179.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox179.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox179.Value = "= Now()"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P55b_Inicio_Fim.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.799999713897705R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Shape2, Me.Shape1, Me.pbLogoSoMinEducacao, Me.pbLogoMinTrabalho, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.TextBox3, Me.txtAnoLetivo, Me.txtNomeTurma, Me.TextBox1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'P55b_Inicio_Fim
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "P55"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox8 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents TextBox11 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
End Class
