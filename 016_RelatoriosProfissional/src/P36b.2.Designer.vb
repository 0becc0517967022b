Partial Class P36b
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
    Private Sub InitializeComponent()
        Dim formattingRule As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule7 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule8 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule15 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule16 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule17 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule18 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule
        Dim group1 As Telerik.Reporting.Group
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup
        Dim tableGroup3 As Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup
        Dim tableGroup5 As Telerik.Reporting.TableGroup
        Dim tableGroup6 As Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup
        Dim tableGroup9 As Telerik.Reporting.TableGroup
        Dim tableGroup10 As Telerik.Reporting.TableGroup
        Dim tableGroup11 As Telerik.Reporting.TableGroup
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup
        Dim tableGroup14 As Telerik.Reporting.TableGroup
        Dim tableGroup15 As Telerik.Reporting.TableGroup
        Dim tableGroup16 As Telerik.Reporting.TableGroup
        Dim tableGroup17 As Telerik.Reporting.TableGroup
        Dim tableGroup18 As Telerik.Reporting.TableGroup
        Dim tableGroup19 As Telerik.Reporting.TableGroup
        Dim tableGroup20 As Telerik.Reporting.TableGroup
        Dim tableGroup21 As Telerik.Reporting.TableGroup
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        tableGroup2 = New Telerik.Reporting.TableGroup()
        tableGroup3 = New Telerik.Reporting.TableGroup()
        tableGroup4 = New Telerik.Reporting.TableGroup()
        tableGroup5 = New Telerik.Reporting.TableGroup()
        tableGroup6 = New Telerik.Reporting.TableGroup()
        tableGroup7 = New Telerik.Reporting.TableGroup()
        tableGroup8 = New Telerik.Reporting.TableGroup()
        tableGroup9 = New Telerik.Reporting.TableGroup()
        tableGroup10 = New Telerik.Reporting.TableGroup()
        tableGroup11 = New Telerik.Reporting.TableGroup()
        tableGroup13 = New Telerik.Reporting.TableGroup()
        tableGroup14 = New Telerik.Reporting.TableGroup()
        tableGroup15 = New Telerik.Reporting.TableGroup()
        tableGroup16 = New Telerik.Reporting.TableGroup()
        tableGroup17 = New Telerik.Reporting.TableGroup()
        tableGroup18 = New Telerik.Reporting.TableGroup()
        tableGroup19 = New Telerik.Reporting.TableGroup()
        tableGroup20 = New Telerik.Reporting.TableGroup()
        tableGroup21 = New Telerik.Reporting.TableGroup()
        formattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule2 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule4 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule5 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule6 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule7 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule8 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule9 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule10 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule11 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule12 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule13 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule14 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule15 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule16 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule17 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule18 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule19 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule20 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule21 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule22 = New Telerik.Reporting.Drawing.FormattingRule()
        formattingRule23 = New Telerik.Reporting.Drawing.FormattingRule()
        group1 = New Telerik.Reporting.Group()
        styleRule1 = New Telerik.Reporting.Drawing.StyleRule()
        Me.TextBox103 = New Telerik.Reporting.TextBox()
        Me.TextBox104 = New Telerik.Reporting.TextBox()
        Me.TextBox105 = New Telerik.Reporting.TextBox()
        Me.TextBox106 = New Telerik.Reporting.TextBox()
        Me.TextBox125 = New Telerik.Reporting.TextBox()
        Me.TextBox112 = New Telerik.Reporting.TextBox()
        Me.TextBox127 = New Telerik.Reporting.TextBox()
        Me.txtPrimeiroAno = New Telerik.Reporting.TextBox()
        Me.TextBox109 = New Telerik.Reporting.TextBox()
        Me.TextBox110 = New Telerik.Reporting.TextBox()
        Me.TextBox111 = New Telerik.Reporting.TextBox()
        Me.TextBox113 = New Telerik.Reporting.TextBox()
        Me.TextBox117 = New Telerik.Reporting.TextBox()
        Me.TextBox108 = New Telerik.Reporting.TextBox()
        Me.txtSegundoAno = New Telerik.Reporting.TextBox()
        Me.TextBox114 = New Telerik.Reporting.TextBox()
        Me.TextBox115 = New Telerik.Reporting.TextBox()
        Me.TextBox116 = New Telerik.Reporting.TextBox()
        Me.TextBox124 = New Telerik.Reporting.TextBox()
        Me.TextBox132 = New Telerik.Reporting.TextBox()
        Me.TextBox128 = New Telerik.Reporting.TextBox()
        Me.txtTerceiroAno = New Telerik.Reporting.TextBox()
        Me.TextBox119 = New Telerik.Reporting.TextBox()
        Me.TextBox120 = New Telerik.Reporting.TextBox()
        Me.TextBox121 = New Telerik.Reporting.TextBox()
        Me.TextBox122 = New Telerik.Reporting.TextBox()
        Me.TextBox123 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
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
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.TextBox60 = New Telerik.Reporting.TextBox()
        Me.TextBox61 = New Telerik.Reporting.TextBox()
        Me.TextBox62 = New Telerik.Reporting.TextBox()
        Me.TextBox63 = New Telerik.Reporting.TextBox()
        Me.TextBox64 = New Telerik.Reporting.TextBox()
        Me.TextBox65 = New Telerik.Reporting.TextBox()
        Me.TextBox66 = New Telerik.Reporting.TextBox()
        Me.TextBox67 = New Telerik.Reporting.TextBox()
        Me.TextBox68 = New Telerik.Reporting.TextBox()
        Me.TextBox69 = New Telerik.Reporting.TextBox()
        Me.TextBox70 = New Telerik.Reporting.TextBox()
        Me.TextBox71 = New Telerik.Reporting.TextBox()
        Me.TextBox72 = New Telerik.Reporting.TextBox()
        Me.TextBox73 = New Telerik.Reporting.TextBox()
        Me.TextBox74 = New Telerik.Reporting.TextBox()
        Me.TextBox75 = New Telerik.Reporting.TextBox()
        Me.TextBox76 = New Telerik.Reporting.TextBox()
        Me.TextBox77 = New Telerik.Reporting.TextBox()
        Me.TextBox78 = New Telerik.Reporting.TextBox()
        Me.TextBox79 = New Telerik.Reporting.TextBox()
        Me.TextBox80 = New Telerik.Reporting.TextBox()
        Me.TextBox81 = New Telerik.Reporting.TextBox()
        Me.TextBox82 = New Telerik.Reporting.TextBox()
        Me.TextBox83 = New Telerik.Reporting.TextBox()
        Me.TextBox84 = New Telerik.Reporting.TextBox()
        Me.TextBox85 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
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
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtDiretorTurma = New Telerik.Reporting.HtmlTextBox()
        Me.TextBox49 = New Telerik.Reporting.TextBox()
        Me.TextBox48 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.txtEncEducacaoNomeAlunoProcesso = New Telerik.Reporting.TextBox()
        Me.TextBox43 = New Telerik.Reporting.TextBox()
        Me.pbLogoRodape = New Telerik.Reporting.PictureBox()
        Me.txtEmpresa = New Telerik.Reporting.TextBox()
        Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
        Me.txtNomeMod = New Telerik.Reporting.TextBox()
        Me.DiaSemanaHoraAtend = New Telerik.Reporting.TextBox()
        Me.TextBox42 = New Telerik.Reporting.TextBox()
        Me.TextBox41 = New Telerik.Reporting.TextBox()
        Me.txtConcelhoDataDiretor = New Telerik.Reporting.TextBox()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox103
        '
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1399993896484375R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox103.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox103.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox103.Style.Color = System.Drawing.Color.Navy
        Me.TextBox103.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox103.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox103.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox103.Value = "DISCIPLINAS"
        '
        'TextBox104
        '
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox104.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox104.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox104.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox104.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox104.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox104.Style.Color = System.Drawing.Color.Green
        Me.TextBox104.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox104.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox104.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox104.Value = "1ºP"
        '
        'TextBox105
        '
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox105.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox105.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox105.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox105.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox105.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox105.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox105.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox105.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox105.Value = "2ºP"
        '
        'TextBox106
        '
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox106.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox106.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox106.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox106.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox106.Style.Color = System.Drawing.Color.Navy
        Me.TextBox106.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox106.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox106.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox106.Value = "3ºP"
        '
        'TextBox125
        '
        Me.TextBox125.Name = "TextBox125"
        Me.TextBox125.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox125.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox125.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox125.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox125.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox125.Style.Color = System.Drawing.Color.Gray
        Me.TextBox125.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox125.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox125.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox125.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox125.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox125.Value = "MC"
        '
        'TextBox112
        '
        Me.TextBox112.Name = "TextBox112"
        Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5500001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001192092896R))
        Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox112.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox112.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox112.Style.Color = System.Drawing.Color.Gray
        Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox112.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox112.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox112.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox112.Value = "MR"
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
        Me.TextBox127.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox127.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox127.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox127.Value = "T"
        '
        'txtPrimeiroAno
        '
        Me.txtPrimeiroAno.Name = "txtPrimeiroAno"
        Me.txtPrimeiroAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.4200007915496826R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtPrimeiroAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtPrimeiroAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtPrimeiroAno.Style.Color = System.Drawing.Color.Navy
        Me.txtPrimeiroAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtPrimeiroAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPrimeiroAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtPrimeiroAno.Value = ""
        '
        'TextBox109
        '
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox109.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox109.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox109.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox109.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox109.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox109.Style.Color = System.Drawing.Color.Green
        Me.TextBox109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox109.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox109.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox109.Value = "1ºP"
        '
        'TextBox110
        '
        Me.TextBox110.Name = "TextBox110"
        Me.TextBox110.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox110.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox110.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox110.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox110.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox110.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox110.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox110.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox110.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox110.Value = "2ºP"
        '
        'TextBox111
        '
        Me.TextBox111.Name = "TextBox111"
        Me.TextBox111.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox111.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox111.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox111.Style.Color = System.Drawing.Color.Navy
        Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox111.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox111.Value = "3ºP"
        '
        'TextBox113
        '
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox113.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox113.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox113.Style.Color = System.Drawing.Color.Gray
        Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox113.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox113.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox113.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox113.Value = "MC"
        '
        'TextBox117
        '
        Me.TextBox117.Name = "TextBox117"
        Me.TextBox117.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5536110997200012R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox117.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox117.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox117.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox117.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox117.Style.Color = System.Drawing.Color.Gray
        Me.TextBox117.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox117.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox117.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox117.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox117.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox117.Value = "MR"
        '
        'TextBox108
        '
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5452777743339539R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox108.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox108.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox108.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox108.Style.Color = System.Drawing.Color.Black
        Me.TextBox108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox108.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox108.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox108.Value = "T"
        '
        'txtSegundoAno
        '
        Me.txtSegundoAno.Name = "txtSegundoAno"
        Me.txtSegundoAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.418889045715332R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtSegundoAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtSegundoAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtSegundoAno.Style.Color = System.Drawing.Color.Navy
        Me.txtSegundoAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtSegundoAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSegundoAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtSegundoAno.Value = ""
        '
        'TextBox114
        '
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox114.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox114.Style.Color = System.Drawing.Color.Green
        Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox114.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox114.Value = "1ºP"
        '
        'TextBox115
        '
        Me.TextBox115.Name = "TextBox115"
        Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox115.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox115.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox115.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox115.Value = "2ºP"
        '
        'TextBox116
        '
        Me.TextBox116.Name = "TextBox116"
        Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox116.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox116.Style.Color = System.Drawing.Color.Navy
        Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox116.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox116.Value = "3ºP"
        '
        'TextBox124
        '
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox124.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox124.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox124.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox124.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox124.Style.Color = System.Drawing.Color.Gray
        Me.TextBox124.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox124.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox124.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox124.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox124.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox124.Value = "MC"
        '
        'TextBox132
        '
        Me.TextBox132.Name = "TextBox132"
        Me.TextBox132.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox132.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox132.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox132.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox132.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox132.Style.Color = System.Drawing.Color.Gray
        Me.TextBox132.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox132.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox132.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox132.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox132.Value = "MR"
        '
        'TextBox128
        '
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox128.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox128.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox128.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox128.Style.Color = System.Drawing.Color.Black
        Me.TextBox128.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox128.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox128.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox128.Value = "T"
        '
        'txtTerceiroAno
        '
        Me.txtTerceiroAno.Name = "txtTerceiroAno"
        Me.txtTerceiroAno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.369999647140503R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtTerceiroAno.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTerceiroAno.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtTerceiroAno.Style.Color = System.Drawing.Color.Navy
        Me.txtTerceiroAno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTerceiroAno.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTerceiroAno.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTerceiroAno.Value = ""
        '
        'TextBox119
        '
        Me.TextBox119.Name = "TextBox119"
        Me.TextBox119.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.690000057220459R), Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R))
        Me.TextBox119.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox119.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox119.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox119.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox119.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox119.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox119.Value = "INJ."
        '
        'TextBox120
        '
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0550000667572021R), Telerik.Reporting.Drawing.Unit.Cm(1.000000238418579R))
        Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox120.Style.Color = System.Drawing.Color.Navy
        Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox120.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox120.Value = "TOTAL"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox121.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "INJ."
        '
        'TextBox122
        '
        Me.TextBox122.Name = "TextBox122"
        Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox122.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox122.Style.Color = System.Drawing.Color.Navy
        Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox122.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox122.Value = "TOTAL"
        '
        'TextBox123
        '
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.899999976158142R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox123.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox123.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox123.Style.Color = System.Drawing.Color.Navy
        Me.TextBox123.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox123.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox123.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox123.Value = "MAX"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(1.500000238418579R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= ReportItem.DataObject"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.139998912811279R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5536112785339355R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5452777743339539R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5899998545646667R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5500000715255737R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5499998331069946R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.6899996399879456R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.054999589920044R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.7000006437301636R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.1999995708465576R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox96)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox86)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox87)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox88)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox90)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox91)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox92)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox94)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox95)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox97)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox100)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox101)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox102)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox129)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox130)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox133)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox131)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox98)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox93)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox126)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox103
        tableGroup22.Name = "group2"
        tableGroup22.ReportItem = Me.TextBox104
        tableGroup23.Name = "group5"
        tableGroup23.ReportItem = Me.TextBox105
        tableGroup24.Name = "group7"
        tableGroup24.ReportItem = Me.TextBox106
        tableGroup25.Name = "group9"
        tableGroup25.ReportItem = Me.TextBox125
        tableGroup26.Name = "group16"
        tableGroup26.ReportItem = Me.TextBox112
        tableGroup27.Name = "group22"
        tableGroup27.ReportItem = Me.TextBox127
        tableGroup12.ChildGroups.Add(tableGroup22)
        tableGroup12.ChildGroups.Add(tableGroup23)
        tableGroup12.ChildGroups.Add(tableGroup24)
        tableGroup12.ChildGroups.Add(tableGroup25)
        tableGroup12.ChildGroups.Add(tableGroup26)
        tableGroup12.ChildGroups.Add(tableGroup27)
        tableGroup12.Name = "tableGroup1"
        tableGroup12.ReportItem = Me.txtPrimeiroAno
        tableGroup2.Name = "group3"
        tableGroup2.ReportItem = Me.TextBox109
        tableGroup3.Name = "group6"
        tableGroup3.ReportItem = Me.TextBox110
        tableGroup4.Name = "group10"
        tableGroup4.ReportItem = Me.TextBox111
        tableGroup5.Name = "group12"
        tableGroup5.ReportItem = Me.TextBox113
        tableGroup6.Name = "group21"
        tableGroup6.ReportItem = Me.TextBox117
        tableGroup7.Name = "group24"
        tableGroup7.ReportItem = Me.TextBox108
        tableGroup28.ChildGroups.Add(tableGroup2)
        tableGroup28.ChildGroups.Add(tableGroup3)
        tableGroup28.ChildGroups.Add(tableGroup4)
        tableGroup28.ChildGroups.Add(tableGroup5)
        tableGroup28.ChildGroups.Add(tableGroup6)
        tableGroup28.ChildGroups.Add(tableGroup7)
        tableGroup28.Name = "tableGroup2"
        tableGroup28.ReportItem = Me.txtSegundoAno
        tableGroup9.Name = "group8"
        tableGroup9.ReportItem = Me.TextBox114
        tableGroup10.Name = "group13"
        tableGroup10.ReportItem = Me.TextBox115
        tableGroup11.Name = "group15"
        tableGroup11.ReportItem = Me.TextBox116
        tableGroup13.Name = "group17"
        tableGroup13.ReportItem = Me.TextBox124
        tableGroup14.Name = "group23"
        tableGroup14.ReportItem = Me.TextBox132
        tableGroup15.Name = "group26"
        tableGroup15.ReportItem = Me.TextBox128
        tableGroup8.ChildGroups.Add(tableGroup9)
        tableGroup8.ChildGroups.Add(tableGroup10)
        tableGroup8.ChildGroups.Add(tableGroup11)
        tableGroup8.ChildGroups.Add(tableGroup13)
        tableGroup8.ChildGroups.Add(tableGroup14)
        tableGroup8.ChildGroups.Add(tableGroup15)
        tableGroup8.Name = "group4"
        tableGroup8.ReportItem = Me.txtTerceiroAno
        tableGroup16.Name = "group18"
        tableGroup16.ReportItem = Me.TextBox119
        tableGroup17.Name = "group11"
        tableGroup17.ReportItem = Me.TextBox120
        tableGroup19.Name = "group19"
        tableGroup19.ReportItem = Me.TextBox121
        tableGroup20.Name = "group20"
        tableGroup20.ReportItem = Me.TextBox122
        tableGroup18.ChildGroups.Add(tableGroup19)
        tableGroup18.ChildGroups.Add(tableGroup20)
        tableGroup18.Name = "group14"
        tableGroup18.ReportItem = Me.TextBox123
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup12)
        Me.Table1.ColumnGroups.Add(tableGroup28)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup16)
        Me.Table1.ColumnGroups.Add(tableGroup17)
        Me.Table1.ColumnGroups.Add(tableGroup18)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox96, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.TextBox90, Me.TextBox91, Me.TextBox92, Me.TextBox94, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox100, Me.TextBox101, Me.TextBox102, Me.TextBox107, Me.TextBox129, Me.TextBox130, Me.TextBox133, Me.TextBox131, Me.TextBox98, Me.TextBox118, Me.TextBox93, Me.TextBox126, Me.TextBox103, Me.txtPrimeiroAno, Me.TextBox104, Me.TextBox105, Me.TextBox106, Me.TextBox125, Me.TextBox112, Me.TextBox127, Me.txtSegundoAno, Me.TextBox109, Me.TextBox110, Me.TextBox111, Me.TextBox113, Me.TextBox117, Me.TextBox108, Me.txtTerceiroAno, Me.TextBox114, Me.TextBox115, Me.TextBox116, Me.TextBox124, Me.TextBox132, Me.TextBox128, Me.TextBox119, Me.TextBox120, Me.TextBox123, Me.TextBox121, Me.TextBox122})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(-4.205438841609066E-08R))
        Me.Table1.Name = "Table1"
        tableGroup21.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup21.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup21)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99388885498047R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        '
        'TextBox96
        '
        formattingRule.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox96.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule})
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1399993896484375R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox96.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox96.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox96.Style.Color = System.Drawing.Color.Black
        Me.TextBox96.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox96.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox96.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox96.Value = "= Fields.Disciplina"
        '
        'TextBox86
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule2.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox86.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox86.Style.Color = System.Drawing.Color.Green
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "= VerificaDados(Fields.PrimeiroPeriodoAno1)"
        '
        'TextBox87
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule3.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox87.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox87.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox87.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox87.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox87.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox87.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox87.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox87.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox87.Value = "= VerificaDados(Fields.SegundoPeriodoAno1)"
        '
        'TextBox88
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox88.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox88.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox88.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox88.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox88.Style.Color = System.Drawing.Color.Navy
        Me.TextBox88.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox88.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox88.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox88.Value = "= VerificaDados(Fields.TerceiroPeriodoAno1)"
        '
        'TextBox90
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox90.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox90.Style.Color = System.Drawing.Color.Green
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox90.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= VerificaDados(Fields.PrimeiroPeriodoAno2)"
        '
        'TextBox91
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule6.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox91.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule6})
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox91.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= VerificaDados(Fields.SegundoPeriodoAno2)"
        '
        'TextBox92
        '
        formattingRule7.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule7.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox92.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule7})
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5900000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox92.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox92.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox92.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox92.Style.Color = System.Drawing.Color.Navy
        Me.TextBox92.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox92.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox92.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox92.Value = "= VerificaDados(Fields.TerceiroPeriodoAno2)"
        '
        'TextBox94
        '
        formattingRule8.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule8.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox94.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule8})
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox94.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox94.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox94.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox94.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox94.Style.Color = System.Drawing.Color.Green
        Me.TextBox94.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox94.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox94.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox94.Value = "= VerificaDados(Fields.PrimeiroPeriodoAno3)"
        '
        'TextBox95
        '
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox95.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9})
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox95.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox95.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox95.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox95.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox95.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox95.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox95.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox95.Value = "= VerificaDados(Fields.SegundoPeriodoAno3)"
        '
        'TextBox97
        '
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox97.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule10})
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552R))
        Me.TextBox97.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox97.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox97.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox97.Style.Color = System.Drawing.Color.Navy
        Me.TextBox97.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox97.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox97.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox97.Value = "= VerificaDados(Fields.TerceiroPeriodoAno3)"
        '
        'TextBox99
        '
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule11.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox99.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule11})
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.690000057220459R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox99.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox99.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox99.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox99.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox99.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox99.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox99.Value = "= VerificaDados(Fields.TotalInjustificadas)"
        '
        'TextBox100
        '
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox100.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12})
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0550000667572021R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox100.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox100.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox100.Style.Color = System.Drawing.Color.Black
        Me.TextBox100.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox100.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox100.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox100.Value = "= VerificaDados(Fields.TotalFaltas)"
        '
        'TextBox101
        '
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule13.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox101.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule13})
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox101.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox101.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox101.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox101.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox101.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox101.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox101.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox101.Value = "= VerificaDados(Fields.MaximoInj)"
        '
        'TextBox102
        '
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule14.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox102.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1999999284744263R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox102.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox102.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox102.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox102.Style.Color = System.Drawing.Color.Navy
        Me.TextBox102.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox102.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox102.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox102.Value = "= VerificaDados(Fields.MaximoTotal)"
        '
        'TextBox107
        '
        formattingRule15.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule15.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox107.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule15})
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox107.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox107.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox107.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox107.Style.Color = System.Drawing.Color.Black
        Me.TextBox107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox107.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox107.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox107.Value = "= VerificaDados(Fields.TotalAno1)"
        '
        'TextBox129
        '
        formattingRule16.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule16.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox129.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule16})
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5452777743339539R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox129.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox129.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox129.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox129.Style.Color = System.Drawing.Color.Black
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox129.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "= VerificaDados(Fields.TotalAno2)"
        '
        'TextBox130
        '
        formattingRule17.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule17.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox130.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule17})
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Color = System.Drawing.Color.Black
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.Value = "= VerificaDados(Fields.TotalAno3)"
        '
        'TextBox133
        '
        formattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule18.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox133.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule18})
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox133.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox133.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox133.Style.Color = System.Drawing.Color.Gray
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox133.Value = "= VerificaDados(Fields.MRAno3)"
        '
        'TextBox131
        '
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule19.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox131.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox131.Name = "TextBox131"
        Me.TextBox131.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox131.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox131.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox131.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox131.Style.Color = System.Drawing.Color.Gray
        Me.TextBox131.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox131.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox131.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox131.Value = "= VerificaDados(Fields.MCAno3)"
        '
        'TextBox98
        '
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule20.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox98.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5536110997200012R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox98.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox98.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox98.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox98.Style.Color = System.Drawing.Color.Gray
        Me.TextBox98.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox98.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox98.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox98.Value = "= VerificaDados(Fields.MRAno2)"
        '
        'TextBox118
        '
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule21.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox118.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox118.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox118.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox118.Style.Color = System.Drawing.Color.Gray
        Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox118.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox118.Value = "= VerificaDados(Fields.MCAno2)"
        '
        'TextBox93
        '
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox93.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22})
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox93.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox93.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox93.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox93.Style.Color = System.Drawing.Color.Gray
        Me.TextBox93.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox93.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox93.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox93.Value = "= VerificaDados(Fields.MRAno1)"
        '
        'TextBox126
        '
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber() % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule23.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox126.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule23})
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R))
        Me.TextBox126.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox126.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox126.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox126.Style.Color = System.Drawing.Color.Gray
        Me.TextBox126.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox126.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox126.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox126.Value = "= VerificaDados(Fields.MCAno1)"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.4299999475479126R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.42869818210601807R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.0012016296386719R))
        Me.Panel2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel2.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.499799728393555R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "DISCIPLINAS"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3012044429779053R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Navy
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = ""
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.5R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Green
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "1ºP"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.05019998550415R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox62.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox62.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox62.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox62.Value = "2ºP"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.600400924682617R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox63.Style.Color = System.Drawing.Color.Navy
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "3ºP"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.251002311706543R), Telerik.Reporting.Drawing.Unit.Cm(0.5007010102272034R))
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5502017140388489R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox64.Style.Color = System.Drawing.Color.Black
        Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox64.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox64.Value = "T"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.552407264709473R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.Color = System.Drawing.Color.Black
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "T"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.901805877685547R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox66.Style.Color = System.Drawing.Color.Navy
        Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox66.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox66.Value = "3ºP"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.351605415344238R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox67.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "2ºP"
        '
        'TextBox68
        '
        Me.TextBox68.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.80140495300293R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox68.Style.Color = System.Drawing.Color.Green
        Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox68.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox68.Value = "1ºP"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.80140495300293R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3010032176971436R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox69.Style.Color = System.Drawing.Color.Navy
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox69.Value = ""
        '
        'TextBox70
        '
        Me.TextBox70.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.102608680725098R), Telerik.Reporting.Drawing.Unit.Cm(0.0010012307902798057R))
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.2510032653808594R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox70.Style.Color = System.Drawing.Color.Navy
        Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox70.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox70.Value = ""
        '
        'TextBox71
        '
        Me.TextBox71.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.102608680725098R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.Color = System.Drawing.Color.Green
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.Value = "1ºP"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.652807235717773R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox72.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox72.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox72.Value = "2ºP"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.203009605407715R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Navy
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "3ºP"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.85361099243164R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "T"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.353812217712402R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.690892219543457R), Telerik.Reporting.Drawing.Unit.Cm(1.0R))
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox75.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "INJ."
        '
        'TextBox76
        '
        Me.TextBox76.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.044904708862305R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.054694652557373R), Telerik.Reporting.Drawing.Unit.Cm(0.9998000264167786R))
        Me.TextBox76.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox76.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox76.Style.Color = System.Drawing.Color.Navy
        Me.TextBox76.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox76.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox76.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox76.Value = "TOTAL"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.09980010986328R), Telerik.Reporting.Drawing.Unit.Cm(0.0005006153951399028R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8999963998794556R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox77.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox77.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "MAX"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.09980010986328R), Telerik.Reporting.Drawing.Unit.Cm(0.5007010102272034R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox78.Style.Color = System.Drawing.Color.Maroon
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "INJ."
        '
        'TextBox79
        '
        Me.TextBox79.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.799999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.5007010102272034R))
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.199798345565796R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox79.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox79.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox79.Style.Color = System.Drawing.Color.Navy
        Me.TextBox79.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox79.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox79.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox79.Value = "TOTAL"
        '
        'TextBox80
        '
        Me.TextBox80.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.150601387023926R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox80.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox80.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox80.Style.Color = System.Drawing.Color.Gray
        Me.TextBox80.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox80.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox80.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox80.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox80.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox80.Value = "MC"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.700801849365234R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox81.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox81.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox81.Style.Color = System.Drawing.Color.Gray
        Me.TextBox81.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox81.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox81.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox81.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox81.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox81.Value = "MR"
        '
        'TextBox82
        '
        Me.TextBox82.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.452006340026855R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox82.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox82.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox82.Style.Color = System.Drawing.Color.Gray
        Me.TextBox82.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox82.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox82.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox82.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox82.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox82.Value = "MC"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.002206802368164R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox83.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox83.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox83.Style.Color = System.Drawing.Color.Gray
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "MR"
        '
        'TextBox84
        '
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.753210067749023R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox84.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox84.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox84.Style.Color = System.Drawing.Color.Gray
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "MC"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.303410530090332R), Telerik.Reporting.Drawing.Unit.Cm(0.5012016296386719R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.550000011920929R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox85.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox85.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox85.Style.Color = System.Drawing.Color.Gray
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox85.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox85.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "MR"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.0520833395421505R)
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.Visible = False
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.pageFooterSection1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(9.670001029968262R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3, Me.txtPeriodoAnoAluno, Me.HtmlTextBox1, Me.TextBox59, Me.pbLogoMinTrabalho, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.pbLogoMinEducacao, Me.Shape2, Me.Shape1, Me.txtNomeEscola, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtEncEducacao, Me.txtMorada, Me.txtLocalidade, Me.txtCodigoPostal})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.392707824707031R), Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599898338317871R), Telerik.Reporting.Drawing.Unit.Cm(1.6006007194519043R))
        '
        'txtEncEducacao
        '
        Me.txtEncEducacao.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtEncEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.txtEncEducacao.Name = "txtEncEducacao"
        Me.txtEncEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599798202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEncEducacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEncEducacao.Value = ""
        '
        'txtMorada
        '
        Me.txtMorada.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtMorada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.4002000391483307R))
        Me.txtMorada.Name = "txtMorada"
        Me.txtMorada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599798202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMorada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtMorada.Value = ""
        '
        'txtLocalidade
        '
        Me.txtLocalidade.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtLocalidade.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtLocalidade.Name = "txtLocalidade"
        Me.txtLocalidade.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599798202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtLocalidade.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtLocalidade.Value = ""
        '
        'txtCodigoPostal
        '
        Me.txtCodigoPostal.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtCodigoPostal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R))
        Me.txtCodigoPostal.Name = "txtCodigoPostal"
        Me.txtCodigoPostal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.599798202514648R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtCodigoPostal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCodigoPostal.Value = ""
        '
        'txtPeriodoAnoAluno
        '
        Me.txtPeriodoAnoAluno.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(8.18041706085205R))
        Me.txtPeriodoAnoAluno.Name = "txtPeriodoAnoAluno"
        Me.txtPeriodoAnoAluno.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.txtPeriodoAnoAluno.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtPeriodoAnoAluno.Value = ""
        '
        'HtmlTextBox1
        '
        Me.HtmlTextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.492500305175781R))
        Me.HtmlTextBox1.Name = "HtmlTextBox1"
        Me.HtmlTextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999797821044922R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.HtmlTextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.HtmlTextBox1.Value = "<span style=""color: #808080""><span style=""text-decoration: underline"">Assunto:</sp" & _
            "an></span> Faltas dadas (nos termos do disposto no art.º 18 da Lei n.º 51/2012, d" & _
            "e 5 de Setembro)."
        '
        'TextBox59
        '
        Me.TextBox59.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.804583549499512R))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.799900054931641R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox59.Style.Color = System.Drawing.Color.Gray
        Me.TextBox59.Value = "Documento n.º:  _______"
        '
        'pbLogoMinTrabalho
        '
        Me.pbLogoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.820833206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.pbLogoMinTrabalho.Name = "pbLogoMinTrabalho"
        Me.pbLogoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinEducacao
        '
        Me.pbLogoSoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.pbLogoSoMinEducacao.Name = "pbLogoSoMinEducacao"
        Me.pbLogoSoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoSoMinTrabalho
        '
        Me.pbLogoSoMinTrabalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.805208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.pbLogoSoMinTrabalho.Name = "pbLogoSoMinTrabalho"
        Me.pbLogoSoMinTrabalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoSoMinTrabalho.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoMinEducacao
        '
        Me.pbLogoMinEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.498541831970215R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.pbLogoMinEducacao.Name = "pbLogoMinEducacao"
        Me.pbLogoMinEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.619999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.6299999952316284R))
        Me.pbLogoMinEducacao.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5049996376037598R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Navy
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.293333053588867R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Green
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7906246185302734R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999799728393555R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.20312470197677612R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.880416870117188R), Telerik.Reporting.Drawing.Unit.Cm(0.20312470197677612R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.4500000476837158R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(10.83541488647461R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDiretorTurma, Me.TextBox49, Me.TextBox48, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox44, Me.txtEncEducacaoNomeAlunoProcesso, Me.TextBox43, Me.pbLogoRodape, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.txtNomeMod, Me.DiaSemanaHoraAtend, Me.TextBox42, Me.TextBox41, Me.txtConcelhoDataDiretor, Me.TextBox40})
        Me.ReportFooterSection1.KeepTogether = False
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'txtDiretorTurma
        '
        Me.txtDiretorTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4005062580108643R), Telerik.Reporting.Drawing.Unit.Cm(4.135416030883789R))
        Me.txtDiretorTurma.Name = "txtDiretorTurma"
        Me.txtDiretorTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.599493026733398R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtDiretorTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDiretorTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiretorTurma.Value = ""
        '
        'TextBox49
        '
        Me.TextBox49.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(10.24729061126709R))
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4995996654033661R))
        Me.TextBox49.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox49.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox49.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox49.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox49.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox49.Value = ""
        '
        'TextBox48
        '
        Me.TextBox48.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.700505495071411R), Telerik.Reporting.Drawing.Unit.Cm(9.747488975524902R))
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.299493789672852R), Telerik.Reporting.Drawing.Unit.Cm(0.4995996654033661R))
        Me.TextBox48.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox48.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox48.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox48.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox48.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox48.Value = ""
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(9.744582176208496R))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.700000286102295R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox47.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox47.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox47.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox47.Value = "Comentários/Observações: "
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.445624351501465R), Telerik.Reporting.Drawing.Unit.Cm(8.95083236694336R))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.903090476989746R), Telerik.Reporting.Drawing.Unit.Cm(0.6000005006790161R))
        Me.TextBox46.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox46.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox46.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox46.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox46.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox46.Value = " "
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.445624351501465R), Telerik.Reporting.Drawing.Unit.Cm(8.448123931884766R))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.903090476989746R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox45.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox45.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox45.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox45.Value = " O(a) Encarregado(a) de Educação" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.94541597366333R))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.TextBox44.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox44.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox44.Value = "Data: ___/___/_____"
        '
        'txtEncEducacaoNomeAlunoProcesso
        '
        Me.txtEncEducacaoNomeAlunoProcesso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.336874485015869R))
        Me.txtEncEducacaoNomeAlunoProcesso.Name = "txtEncEducacaoNomeAlunoProcesso"
        Me.txtEncEducacaoNomeAlunoProcesso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99969482421875R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.txtEncEducacaoNomeAlunoProcesso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEncEducacaoNomeAlunoProcesso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEncEducacaoNomeAlunoProcesso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEncEducacaoNomeAlunoProcesso.Value = ""
        '
        'TextBox43
        '
        Me.TextBox43.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(7.1354169845581055R))
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.20000070333480835R))
        Me.TextBox43.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox43.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dashed
        Me.TextBox43.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox43.Value = " "
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.150600910186768R), Telerik.Reporting.Drawing.Unit.Cm(5.643540859222412R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.146249771118164R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmpresa.Style.Font.Name = "Tahoma"
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(6.6489577293396R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(5.643540859222412R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeMod.Style.Font.Name = "Tahoma"
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'DiaSemanaHoraAtend
        '
        Me.DiaSemanaHoraAtend.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.4005043506622314R), Telerik.Reporting.Drawing.Unit.Cm(4.74395751953125R))
        Me.DiaSemanaHoraAtend.Name = "DiaSemanaHoraAtend"
        Me.DiaSemanaHoraAtend.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.59949493408203R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.DiaSemanaHoraAtend.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.DiaSemanaHoraAtend.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.DiaSemanaHoraAtend.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.DiaSemanaHoraAtend.Value = ""
        '
        'TextBox42
        '
        Me.TextBox42.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.74395751953125R))
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox42.Style.Color = System.Drawing.Color.Gray
        Me.TextBox42.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox42.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox42.Value = "Atendimento:"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.135416030883789R))
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox41.Style.Color = System.Drawing.Color.Gray
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Value = "Diretor(a) de Turma:"
        '
        'txtConcelhoDataDiretor
        '
        Me.txtConcelhoDataDiretor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.050624370574951R))
        Me.txtConcelhoDataDiretor.Name = "txtConcelhoDataDiretor"
        Me.txtConcelhoDataDiretor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99969482421875R), Telerik.Reporting.Drawing.Unit.Cm(0.499799907207489R))
        Me.txtConcelhoDataDiretor.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtConcelhoDataDiretor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtConcelhoDataDiretor.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtConcelhoDataDiretor.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.336249351501465R))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99979591369629R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
        Me.TextBox40.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox40.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Justify
        Me.TextBox40.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox40.Value = "Como prova da receção deste documento, agradeço o envio do destacável, devidament" & _
            "e preenchido, no prazo previsto pela lei (5 dias úteis)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'P36
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "P36"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
#End Region

End Class
