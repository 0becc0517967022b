Partial Class P50c
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P50c))
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim InstanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.AssuntosTratadosDeliberados1 = New AssuntosTratadosDeliberados()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.txtTurma = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtAnoLetivo = New Telerik.Reporting.TextBox()
        Me.txtNomeCurso = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.txtCargoDireccao = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtNomeAluno = New Telerik.Reporting.TextBox()
        Me.txtProcesso = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.Sub_AssuntosDeliberadosTratados = New Telerik.Reporting.SubReport()
        CType(Me.AssuntosTratadosDeliberados1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'AssuntosTratadosDeliberados1
        '
        Me.AssuntosTratadosDeliberados1.Name = "RelatorioParametroAvaliacao"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.29989856481552124)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.7999996542930603)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox2, Me.TextBox3})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.groupHeaderSection.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.groupHeaderSection.Style.Color = System.Drawing.Color.Black
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.027078449726104736), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.572504997253418), Telerik.Reporting.Drawing.Unit.Cm(0.7997997403144836))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "NOME DO ELEMENTO DO JÚRI"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.599783897399902), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.274590969085693), Telerik.Reporting.Drawing.Unit.Cm(0.7997997403144836))
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox2.Style.Color = System.Drawing.Color.Navy
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "NOTA"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8745756149292), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.121580600738525), Telerik.Reporting.Drawing.Unit.Cm(0.7997997403144836))
        Me.TextBox3.Style.Color = System.Drawing.Color.Navy
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "RUBRICA"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.599999904632568)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape2, Me.Shape1, Me.pbLogoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoSoMinEducacao, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.pbLogoMinTrabalho, Me.HtmlTextBox1, Me.txtTurma, Me.TextBox5, Me.txtAnoLetivo, Me.txtNomeCurso})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(2.700000047683716))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(2.5677084922790527))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5)
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.604374885559082), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.778749942779541), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(2.065000057220459))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.979583263397217), Telerik.Reporting.Drawing.Unit.Cm(0.5852083563804626))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525), Telerik.Reporting.Drawing.Unit.Cm(2.9775002002716064))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.196060180664062), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.HtmlTextBox1.Style.Color = System.Drawing.Color.Gray
        Me.HtmlTextBox1.Style.Font.Bold = True
        Me.HtmlTextBox1.Style.Font.Name = "Tahoma"
        Me.HtmlTextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = resources.GetString("HtmlTextBox1.Value")
        '
        'txtTurma
        '
        Me.txtTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.89645767211914), Telerik.Reporting.Drawing.Unit.Cm(2.9775002002716064))
        Me.txtTurma.Name = "txtTurma"
        Me.txtTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.099796772003174), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.txtTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTurma.Value = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.596260070800781), Telerik.Reporting.Drawing.Unit.Cm(2.9775002002716064))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.2999975681304932), Telerik.Reporting.Drawing.Unit.Cm(0.6000001430511475))
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox5.Value = "Turma:"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666), Telerik.Reporting.Drawing.Unit.Cm(2.9775002002716064))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3996994495391846), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtAnoLetivo.Style.Font.Name = "Tahoma"
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtNomeCurso
        '
        Me.txtNomeCurso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(3.5774998664855957))
        Me.txtNomeCurso.Name = "txtNomeCurso"
        Me.txtNomeCurso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.996156692504883), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtNomeCurso.Style.Color = System.Drawing.Color.Gray
        Me.txtNomeCurso.Style.Font.Name = "Tahoma"
        Me.txtNomeCurso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtNomeCurso.Style.Font.Underline = True
        Me.txtNomeCurso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeCurso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeCurso.Value = ""
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.23626025021076202)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TextBox6, Me.TextBox7})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox4
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule1.Style.Color = System.Drawing.Color.Navy
        FormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        FormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599583625793457), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox4.Style.Font.Name = "Tahoma"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Value = "= Fields.Disciplina"
        '
        'TextBox6
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule2.Style.Color = System.Drawing.Color.Navy
        FormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        FormattingRule2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        FormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2})
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.599783897399902), Telerik.Reporting.Drawing.Unit.Cm(0.00010093052696902305))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.274592876434326), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.TextBox6.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox6.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox6.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox6.Style.Font.Name = "Tahoma"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox6.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox6.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox6.Value = "= Fields.Docente"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.8745756149292), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.121578693389893), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.TextBox7.Style.Font.Name = "Tahoma"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = " "
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.200001239776611)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.pbLogoRodape, Me.TextBox80, Me.TextBox79, Me.TextBox78, Me.TextBox14, Me.TextBox15, Me.txtCargoDireccao, Me.TextBox13, Me.TextBox12, Me.TextBox11, Me.TextBox10, Me.TextBox9})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(2.3431248664855957))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(2.8458330631256104))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(3.348541498184204))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.905624866485596), Telerik.Reporting.Drawing.Unit.Cm(2.3431248664855957))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.742817878723145), Telerik.Reporting.Drawing.Unit.Cm(2.3431248664855957))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4569826126098633), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox80.Style.Font.Name = "Tahoma"
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "Impresso em:"
        '
        'TextBox79
        '
        Me.TextBox79.Format = "{0:d}"
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19999885559082), Telerik.Reporting.Drawing.Unit.Cm(2.3431248664855957))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox79.Style.Font.Name = "Tahoma"
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "= Now()"
        '
        'TextBox78
        '
        Me.TextBox78.Format = "{0:t}"
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.19999885559082), Telerik.Reporting.Drawing.Unit.Cm(2.898749828338623))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7733420133590698), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645))
        Me.TextBox78.Style.Font.Name = "Tahoma"
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "= Now()"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(1.900001049041748))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98073387145996), Telerik.Reporting.Drawing.Unit.Cm(0.18166609108448029))
        Me.TextBox14.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox14.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox14.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox14.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox14.Value = " "
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.20270824432373), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox15.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox15.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox15.Value = "Visto em: ____/____/____"
        '
        'txtCargoDireccao
        '
        Me.txtCargoDireccao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.20270824432373), Telerik.Reporting.Drawing.Unit.Cm(0.6812657117843628))
        Me.txtCargoDireccao.Name = "txtCargoDireccao"
        Me.txtCargoDireccao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.txtCargoDireccao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.txtCargoDireccao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDireccao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDireccao.Value = ""
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.20270824432373), Telerik.Reporting.Drawing.Unit.Cm(1.1814661026000977))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox13.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox13.Value = " "
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.879166603088379), Telerik.Reporting.Drawing.Unit.Cm(0.6812657117843628))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "O(A) Diretor Turma"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.879166603088379), Telerik.Reporting.Drawing.Unit.Cm(1.1814661026000977))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox11.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = " "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.027078449726104736), Telerik.Reporting.Drawing.Unit.Cm(1.1814661026000977))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox10.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox10.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5)
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = " "
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.027078449726104736), Telerik.Reporting.Drawing.Unit.Cm(0.6812657117843628))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.760000228881836), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "O(A) Diretor(a) Curso"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(P50c.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeAluno, Me.txtProcesso})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtNomeAluno
        '
        Me.txtNomeAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.txtNomeAluno.Name = "txtNomeAluno"
        Me.txtNomeAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999800682067871), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtNomeAluno.Style.Color = System.Drawing.Color.Gray
        Me.txtNomeAluno.Style.Font.Name = "Tahoma"
        Me.txtNomeAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtNomeAluno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeAluno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeAluno.Value = ""
        '
        'txtProcesso
        '
        Me.txtProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.txtProcesso.Name = "txtProcesso"
        Me.txtProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.996156215667725), Telerik.Reporting.Drawing.Unit.Cm(0.6000000834465027))
        Me.txtProcesso.Style.Color = System.Drawing.Color.Gray
        Me.txtProcesso.Style.Font.Name = "Tahoma"
        Me.txtProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0)
        Me.txtProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtProcesso.Value = ""
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000004291534424)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Sub_AssuntosDeliberadosTratados})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Sub_AssuntosDeliberadosTratados
        '
        Me.Sub_AssuntosDeliberadosTratados.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0), Telerik.Reporting.Drawing.Unit.Cm(0.0))
        Me.Sub_AssuntosDeliberadosTratados.Name = "Sub_AssuntosDeliberadosTratados"
        InstanceReportSource1.ReportDocument = Me.AssuntosTratadosDeliberados1
        Me.Sub_AssuntosDeliberadosTratados.ReportSource = InstanceReportSource1
        Me.Sub_AssuntosDeliberadosTratados.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99625587463379), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634))
        '
        'P50c
        '
        Me.DataSource = Me.ObjectDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "P50c"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0), Telerik.Reporting.Drawing.Unit.Mm(10.0), Telerik.Reporting.Drawing.Unit.Mm(0.0), Telerik.Reporting.Drawing.Unit.Mm(0.0))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0)
        CType(Me.AssuntosTratadosDeliberados1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Private WithEvents txtTurma As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCurso As Telerik.Reporting.TextBox
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtProcesso As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Private WithEvents TextBox4 As Telerik.Reporting.TextBox
    Private WithEvents TextBox6 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents Sub_AssuntosDeliberadosTratados As Telerik.Reporting.SubReport
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDireccao As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents AssuntosTratadosDeliberados1 As AssuntosTratadosDeliberados
End Class
