Partial Class P36
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required method for telerik Reporting designer support
    '''</summary>
    Private Sub InitializeComponent()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.txtPeso1A1 = New Telerik.Reporting.TextBox()
        Me.txtPeso2A1 = New Telerik.Reporting.TextBox()
        Me.txtPeso3A1 = New Telerik.Reporting.TextBox()
        Me.txtPeso4A1 = New Telerik.Reporting.TextBox()
        Me.txtMCA1 = New Telerik.Reporting.TextBox()
        Me.txtMRA1 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroAno = New Telerik.Reporting.TextBox()
        Me.txtPeso1A2 = New Telerik.Reporting.TextBox()
        Me.txtPeso2A2 = New Telerik.Reporting.TextBox()
        Me.txtPeso3A2 = New Telerik.Reporting.TextBox()
        Me.txtPeso4A2 = New Telerik.Reporting.TextBox()
        Me.txtMCA2 = New Telerik.Reporting.TextBox()
        Me.txtMRA2 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.txtSegundoAno = New Telerik.Reporting.TextBox()
        Me.txtPeso1A3 = New Telerik.Reporting.TextBox()
        Me.txtPeso2A3 = New Telerik.Reporting.TextBox()
        Me.txtPeso3A3 = New Telerik.Reporting.TextBox()
        Me.txtPeso4A3 = New Telerik.Reporting.TextBox()
        Me.txtMCA3 = New Telerik.Reporting.TextBox()
        Me.txtMRA3 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroAno = New Telerik.Reporting.TextBox()
        Me.txtInj = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtInjMax = New Telerik.Reporting.TextBox()
        Me.txtTotalMax = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.TextBox30 = New Telerik.Reporting.TextBox()
        Me.txtPeso1A1PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso2A1PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso3A1PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso4A1PorHora = New Telerik.Reporting.TextBox()
        Me.TextBox35 = New Telerik.Reporting.TextBox()
        Me.TextBox36 = New Telerik.Reporting.TextBox()
        Me.TextBox37 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroAnoPorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso1A2PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso2A2PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso3A2PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso4A2PorHora = New Telerik.Reporting.TextBox()
        Me.TextBox51 = New Telerik.Reporting.TextBox()
        Me.TextBox52 = New Telerik.Reporting.TextBox()
        Me.TextBox53 = New Telerik.Reporting.TextBox()
        Me.txtSegundoAnoPorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso1A3PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso2A3PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso3A3PorHora = New Telerik.Reporting.TextBox()
        Me.txtPeso4A3PorHora = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroAnoPorHora = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.txtTotalPorHora = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.txtTotalMaxPorHora = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.Table2 = New Telerik.Reporting.Table()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.TextBox96 = New Telerik.Reporting.TextBox()
        Me.TextBox86 = New Telerik.Reporting.TextBox()
        Me.TextBox87 = New Telerik.Reporting.TextBox()
        Me.TextBox88 = New Telerik.Reporting.TextBox()
        Me.TextBox90 = New Telerik.Reporting.TextBox()
        Me.TextBox91 = New Telerik.Reporting.TextBox()
        Me.TextBox92 = New Telerik.Reporting.TextBox()
        Me.TextBox94 = New Telerik.Reporting.TextBox()
        Me.TextBox95 = New Telerik.Reporting.TextBox()
        Me.TextBox97 = New Telerik.Reporting.TextBox()
        Me.TextBox99 = New Telerik.Reporting.TextBox()
        Me.TextBox100 = New Telerik.Reporting.TextBox()
        Me.TextBox101 = New Telerik.Reporting.TextBox()
        Me.TextBox102 = New Telerik.Reporting.TextBox()
        Me.TextBox107 = New Telerik.Reporting.TextBox()
        Me.TextBox129 = New Telerik.Reporting.TextBox()
        Me.TextBox130 = New Telerik.Reporting.TextBox()
        Me.TextBox133 = New Telerik.Reporting.TextBox()
        Me.TextBox131 = New Telerik.Reporting.TextBox()
        Me.TextBox98 = New Telerik.Reporting.TextBox()
        Me.TextBox118 = New Telerik.Reporting.TextBox()
        Me.TextBox93 = New Telerik.Reporting.TextBox()
        Me.TextBox126 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.txtEncEducacao = New Telerik.Reporting.TextBox()
        Me.txtMorada = New Telerik.Reporting.TextBox()
        Me.txtLocalidade = New Telerik.Reporting.TextBox()
        Me.txtCodigoPostal = New Telerik.Reporting.TextBox()
        Me.txtPeriodoAnoAluno = New Telerik.Reporting.HtmlTextBox()
        Me.HtmlTextBox1 = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox59 = New Telerik.Reporting.TextBox()
        Me.pbLogoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.pbLogoSoMinTrabalho = New Telerik.Reporting.PictureBox()
        Me.pbLogoMinEducacao = New Telerik.Reporting.PictureBox()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoEsquerda = New Telerik.Reporting.PictureBox()
        Me.pbLogoDireita = New Telerik.Reporting.PictureBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtEncEducacaoNomeAlunoProcesso = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.txtConcelhoDataDiretor = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.txtTituloDTDiretorTurma = New Telerik.Reporting.HtmlTextBox()
        Me.DiaSemanaHoraAtend = New Telerik.Reporting.HtmlTextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.25R), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0R, Double)))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Bold = True
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "DISCIPLINAS"
        '
        'txtPeso1A1
        '
        Me.txtPeso1A1.Name = "txtPeso1A1"
        Me.txtPeso1A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso1A1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso1A1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A1.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A1.Value = ""
        '
        'txtPeso2A1
        '
        Me.txtPeso2A1.Name = "txtPeso2A1"
        Me.txtPeso2A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso2A1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso2A1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso2A1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A1.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso2A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A1.Value = ""
        '
        'txtPeso3A1
        '
        Me.txtPeso3A1.Name = "txtPeso3A1"
        Me.txtPeso3A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso3A1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso3A1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso3A1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A1.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A1.Value = ""
        '
        'txtPeso4A1
        '
        Me.txtPeso4A1.Name = "txtPeso4A1"
        Me.txtPeso4A1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso4A1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso4A1.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso4A1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A1.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A1.Value = ""
        '
        'txtMCA1
        '
        Me.txtMCA1.Name = "txtMCA1"
        Me.txtMCA1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtMCA1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMCA1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMCA1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMCA1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA1.Style.Color = System.Drawing.Color.Gray
        Me.txtMCA1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMCA1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMCA1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMCA1.Value = "MC"
        '
        'txtMRA1
        '
        Me.txtMRA1.Name = "txtMRA1"
        Me.txtMRA1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.txtMRA1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMRA1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMRA1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMRA1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA1.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA1.Style.Color = System.Drawing.Color.Gray
        Me.txtMRA1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMRA1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMRA1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMRA1.Value = "MR"
        '
        'TextBox127
        '
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox127.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox127.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox127.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox127.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox127.Style.Color = System.Drawing.Color.Black
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "T"
        '
        'txtPrimeiroAno
        '
        Me.txtPrimeiroAno.Name = "txtPrimeiroAno"
        Me.txtPrimeiroAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.009998321533203R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPrimeiroAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroAno.Style.Color = System.Drawing.Color.Navy
        Me.txtPrimeiroAno.Style.Font.Bold = True
        Me.txtPrimeiroAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPrimeiroAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrimeiroAno.Value = ""
        '
        'txtPeso1A2
        '
        Me.txtPeso1A2.Name = "txtPeso1A2"
        Me.txtPeso1A2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso1A2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso1A2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A2.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A2.Value = ""
        '
        'txtPeso2A2
        '
        Me.txtPeso2A2.Name = "txtPeso2A2"
        Me.txtPeso2A2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso2A2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso2A2.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso2A2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A2.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso2A2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A2.Value = ""
        '
        'txtPeso3A2
        '
        Me.txtPeso3A2.Name = "txtPeso3A2"
        Me.txtPeso3A2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso3A2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso3A2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A2.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A2.Value = ""
        '
        'txtPeso4A2
        '
        Me.txtPeso4A2.Name = "txtPeso4A2"
        Me.txtPeso4A2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso4A2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso4A2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A2.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A2.Value = ""
        '
        'txtMCA2
        '
        Me.txtMCA2.Name = "txtMCA2"
        Me.txtMCA2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtMCA2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMCA2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMCA2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMCA2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA2.Style.Color = System.Drawing.Color.Gray
        Me.txtMCA2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMCA2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMCA2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMCA2.Value = "MC"
        '
        'txtMRA2
        '
        Me.txtMRA2.Name = "txtMRA2"
        Me.txtMRA2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5536110997200012R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMRA2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMRA2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMRA2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMRA2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA2.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA2.Style.Color = System.Drawing.Color.Gray
        Me.txtMRA2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMRA2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMRA2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMRA2.Value = "MR"
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "T"
        '
        'txtSegundoAno
        '
        Me.txtSegundoAno.Name = "txtSegundoAno"
        Me.txtSegundoAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.01361083984375R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtSegundoAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoAno.Style.Color = System.Drawing.Color.Navy
        Me.txtSegundoAno.Style.Font.Bold = True
        Me.txtSegundoAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtSegundoAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegundoAno.Value = ""
        '
        'txtPeso1A3
        '
        Me.txtPeso1A3.Name = "txtPeso1A3"
        Me.txtPeso1A3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso1A3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso1A3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A3.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A3.Value = ""
        '
        'txtPeso2A3
        '
        Me.txtPeso2A3.Name = "txtPeso2A3"
        Me.txtPeso2A3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso2A3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso2A3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A3.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso2A3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso2A3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso2A3.Value = ""
        '
        'txtPeso3A3
        '
        Me.txtPeso3A3.Name = "txtPeso3A3"
        Me.txtPeso3A3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso3A3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso3A3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso3A3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso3A3.Style.Color = System.Drawing.Color.Navy
        Me.txtPeso3A3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso3A3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso3A3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso3A3.Value = ""
        '
        'txtPeso4A3
        '
        Me.txtPeso4A3.Name = "txtPeso4A3"
        Me.txtPeso4A3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso4A3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso4A3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso4A3.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso4A3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso4A3.Style.Color = System.Drawing.Color.Black
        Me.txtPeso4A3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso4A3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso4A3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso4A3.Value = ""
        '
        'txtMCA3
        '
        Me.txtMCA3.Name = "txtMCA3"
        Me.txtMCA3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtMCA3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMCA3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMCA3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMCA3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMCA3.Style.Color = System.Drawing.Color.Gray
        Me.txtMCA3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMCA3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMCA3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMCA3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMCA3.Value = "MC"
        '
        'txtMRA3
        '
        Me.txtMRA3.Name = "txtMRA3"
        Me.txtMRA3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtMRA3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMRA3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtMRA3.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMRA3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA3.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtMRA3.Style.Color = System.Drawing.Color.Gray
        Me.txtMRA3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtMRA3.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.txtMRA3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMRA3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMRA3.Value = "MR"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "T"
        '
        'txtTerceiroAno
        '
        Me.txtTerceiroAno.Name = "txtTerceiroAno"
        Me.txtTerceiroAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9599990844726562R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtTerceiroAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroAno.Style.Color = System.Drawing.Color.Navy
        Me.txtTerceiroAno.Style.Font.Bold = True
        Me.txtTerceiroAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTerceiroAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerceiroAno.Value = ""
        '
        'txtInj
        '
        Me.txtInj.Name = "txtInj"
        Me.txtInj.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.690000057220459R), Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R))
        Me.txtInj.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtInj.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInj.Style.Color = System.Drawing.Color.Maroon
        Me.txtInj.Style.Font.Bold = True
        Me.txtInj.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtInj.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInj.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtInj.Value = "INJ."
        '
        'txtTotal
        '
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6899999380111694R), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0R, Double)))
        Me.txtTotal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotal.Style.Color = System.Drawing.Color.Navy
        Me.txtTotal.Style.Font.Bold = True
        Me.txtTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotal.Value = "T"
        '
        'txtInjMax
        '
        Me.txtInjMax.Name = "txtInjMax"
        Me.txtInjMax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtInjMax.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtInjMax.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.txtInjMax.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInjMax.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtInjMax.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtInjMax.Style.Color = System.Drawing.Color.Maroon
        Me.txtInjMax.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtInjMax.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtInjMax.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtInjMax.Value = "INJ."
        '
        'txtTotalMax
        '
        Me.txtTotalMax.Name = "txtTotalMax"
        Me.txtTotalMax.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.690000057220459R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtTotalMax.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTotalMax.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTotalMax.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtTotalMax.Style.Color = System.Drawing.Color.Navy
        Me.txtTotalMax.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtTotalMax.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTotalMax.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTotalMax.Value = "T"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3799999952316284R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Bold = True
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "MAX"
        '
        'TextBox30
        '
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.367082357406616R), Telerik.Reporting.Drawing.Unit.Cm(CType(1.0R, Double)))
        Me.TextBox30.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox30.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox30.Style.Color = System.Drawing.Color.Navy
        Me.TextBox30.Style.Font.Bold = True
        Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox30.Value = "DISCIPLINAS"
        '
        'txtPeso1A1PorHora
        '
        Me.txtPeso1A1PorHora.Name = "txtPeso1A1PorHora"
        Me.txtPeso1A1PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.6100000143051147R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso1A1PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso1A1PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso1A1PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A1PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso1A1PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso1A1PorHora.Style.Color = System.Drawing.Color.Green
        Me.txtPeso1A1PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtPeso1A1PorHora.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPeso1A1PorHora.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPeso1A1PorHora.Value = ""
        '
        'txtPeso2A1PorHora
        '
        Me.txtPeso2A1PorHora.Name = "txtPeso2A1PorHora"
        Me.txtPeso2A1PorHora.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.60999995470047R), Telerik.Reporting.Drawing.Unit.Cm(CType(0.5R, Double)))
        Me.txtPeso2A1PorHora.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPeso2A1PorHora.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPeso2A1PorHora.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.txtPeso2A1PorHora.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A1PorHora.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtPeso2A1PorHora.Style.Color = System.Drawing.Color.Maroon
        Me.txtPeso2A1PorHora.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
