Namespace Relatorios.Alunos
Partial Class RelatorioEB135_RFP
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponent()
        Dim formattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim group36 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group37 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group38 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group39 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group40 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group41 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group42 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group43 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group44 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group45 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim group46 As Telerik.Reporting.Group = New Telerik.Reporting.Group
        Dim instanceReportSource201 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource9 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource5 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource202 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource203 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource204 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource6 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource7 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource8 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim instanceReportSource205 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource
        Dim styleRule2 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup
        Me.TextBox182 = New Telerik.Reporting.TextBox
        Me.TextBox184 = New Telerik.Reporting.TextBox
        Me.TextBox186 = New Telerik.Reporting.TextBox
        Me.TextBox188 = New Telerik.Reporting.TextBox
        Me.TextBox190 = New Telerik.Reporting.TextBox
        Me.TextBox192 = New Telerik.Reporting.TextBox
        Me.TextBox252 = New Telerik.Reporting.TextBox
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox18 = New Telerik.Reporting.TextBox
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina = New Telerik.Reporting.SubReport
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox61 = New Telerik.Reporting.TextBox
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina = New Telerik.Reporting.SubReport
        Me.groupFooterSection3 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection3 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox77 = New Telerik.Reporting.TextBox
        Me.Subreport_GraficoAvaliacao = New Telerik.Reporting.SubReport
        Me.groupFooterSection4 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection4 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox78 = New Telerik.Reporting.TextBox
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos = New Telerik.Reporting.SubReport
        Me.groupFooterSection5 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection5 = New Telerik.Reporting.GroupHeaderSection
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2 = New Telerik.Reporting.SubReport
        Me.groupFooterSection6 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection6 = New Telerik.Reporting.GroupHeaderSection
        Me.Panel22 = New Telerik.Reporting.Panel
        Me.txtQuadro5 = New Telerik.Reporting.TextBox
        Me.PanelQuadro5 = New Telerik.Reporting.Panel
        Me.TableQuadro5a = New Telerik.Reporting.Table
        Me.TextBox183 = New Telerik.Reporting.TextBox
        Me.TextBox185 = New Telerik.Reporting.TextBox
        Me.TextBox187 = New Telerik.Reporting.TextBox
        Me.Panel23 = New Telerik.Reporting.Panel
        Me.Table5 = New Telerik.Reporting.Table
        Me.TextBox189 = New Telerik.Reporting.TextBox
        Me.TextBox191 = New Telerik.Reporting.TextBox
        Me.TextBox193 = New Telerik.Reporting.TextBox
        Me.groupFooterSection7 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection7 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox194 = New Telerik.Reporting.TextBox
        Me.TextBox201 = New Telerik.Reporting.TextBox
        Me.TextBox220 = New Telerik.Reporting.TextBox
        Me.TextBox233 = New Telerik.Reporting.TextBox
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel = New Telerik.Reporting.SubReport
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel = New Telerik.Reporting.SubReport
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao = New Telerik.Reporting.SubReport
        Me.groupFooterSection8 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection8 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox253 = New Telerik.Reporting.TextBox
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero = New Telerik.Reporting.SubReport
        Me.groupFooterSection9 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection9 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox272 = New Telerik.Reporting.TextBox
        Me.TextBox273 = New Telerik.Reporting.TextBox
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE = New Telerik.Reporting.SubReport
        Me.groupFooterSection10 = New Telerik.Reporting.GroupFooterSection
        Me.groupHeaderSection10 = New Telerik.Reporting.GroupHeaderSection
        Me.TextBox296 = New Telerik.Reporting.TextBox
        Me.TextBox297 = New Telerik.Reporting.TextBox
        Me.TextBox298 = New Telerik.Reporting.TextBox
        Me.Table14 = New Telerik.Reporting.Table
        Me.HtmlTextBox2 = New Telerik.Reporting.HtmlTextBox
        Me.TextBox180 = New Telerik.Reporting.TextBox
        Me.TextBox294 = New Telerik.Reporting.TextBox
        Me.TextBox305 = New Telerik.Reporting.TextBox
        Me.TextBox399 = New Telerik.Reporting.TextBox
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection
        Me.Panel1 = New Telerik.Reporting.Panel
        Me.TextBox9 = New Telerik.Reporting.TextBox
        Me.TextBox10 = New Telerik.Reporting.TextBox
        Me.TextBox11 = New Telerik.Reporting.TextBox
        Me.TextBox8 = New Telerik.Reporting.TextBox
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox
        Me.txtNomeEscola = New Telerik.Reporting.TextBox
        Me.TextBox3 = New Telerik.Reporting.TextBox
        Me.TextBox2 = New Telerik.Reporting.TextBox
        Me.detail = New Telerik.Reporting.DetailSection
        Me.Table11 = New Telerik.Reporting.Table
        Me.Panel17 = New Telerik.Reporting.Panel
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection
        Me.txtImpresso = New Telerik.Reporting.TextBox
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox
        Me.txtEmailEscola = New Telerik.Reporting.TextBox
        Me.txtFaxEscola = New Telerik.Reporting.TextBox
        Me.txtTelfEscola = New Telerik.Reporting.TextBox
        Me.TextBox293 = New Telerik.Reporting.TextBox
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection
        Me.Shape1 = New Telerik.Reporting.Shape
        Me.TextBox76 = New Telerik.Reporting.TextBox
        Me.TextBox301 = New Telerik.Reporting.TextBox
        Me.TextBox302 = New Telerik.Reporting.TextBox
        Me.TextBox300 = New Telerik.Reporting.TextBox
        Me.TextBox306 = New Telerik.Reporting.TextBox
        Me.TextBox307 = New Telerik.Reporting.TextBox
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TextBox182
        '
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3513889312744141), Telerik.Reporting.Drawing.Unit.Cm(0.87327617406845093))
        '
        'TextBox184
        '
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775), Telerik.Reporting.Drawing.Unit.Cm(0.87327617406845093))
        Me.TextBox184.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox184.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox184.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox184.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox184.Style.Color = System.Drawing.Color.Navy
        Me.TextBox184.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox184.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox184.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox184.Value = "TURMA"
        '
        'TextBox186
        '
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775), Telerik.Reporting.Drawing.Unit.Cm(0.87327617406845093))
        Me.TextBox186.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox186.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox186.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox186.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox186.Style.Color = System.Drawing.Color.Navy
        Me.TextBox186.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox186.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox186.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox186.Value = "ANO"
        '
        'TextBox188
        '
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255))
        Me.TextBox188.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox188.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox188.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox188.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox188.Style.Color = System.Drawing.Color.Navy
        Me.TextBox188.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox188.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox188.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox188.Value = "Nº NEG."
        '
        'TextBox190
        '
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255))
        Me.TextBox190.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox190.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox190.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox190.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox190.Style.Color = System.Drawing.Color.Navy
        Me.TextBox190.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox190.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox190.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox190.Value = "Nº ALUNOS " & Global.Microsoft.VisualBasic.Chr(13) & Global.Microsoft.VisualBasic.Chr(10) & "M - F"
        '
        'TextBox192
        '
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(1.0124417543411255))
        Me.TextBox192.Style.BackgroundColor = System.Drawing.Color.DarkGray
        Me.TextBox192.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox192.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox192.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox192.Style.Color = System.Drawing.Color.Navy
        Me.TextBox192.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox192.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox192.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox192.Value = "% ALUNOS "
        '
        'TextBox252
        '
        Me.TextBox252.Name = "TextBox252"
        Me.TextBox252.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0099996328353882), Telerik.Reporting.Drawing.Unit.Cm(1.5573956966400146))
        Me.TextBox252.Style.Color = System.Drawing.Color.Navy
        Me.TextBox252.Style.Font.Bold = True
        Me.TextBox252.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox252.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox252.Value = "=Fields.alinea"
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Mm(41.997989654541016)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox18, Me.Subreport_DistribuicaoAvaliacoesPorDisciplina})
        Me.groupHeaderSection1.KeepTogether = True
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        Me.groupHeaderSection1.PageBreak = Telerik.Reporting.PageBreak.None
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.573540687561035), Telerik.Reporting.Drawing.Unit.Cm(0.32332488894462585))
        Me.TextBox18.Style.Color = System.Drawing.Color.Navy
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox18.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox18.Value = "QUADRO 1 - Distribuição de avaliações por disciplina (Apenas notas quantitativas)"
        '
        'Subreport_DistribuicaoAvaliacoesPorDisciplina
        '
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina.KeepTogether = False
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.5997997522354126))
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina.Name = "Subreport_DistribuicaoAvaliacoesPorDisciplina"
        instanceReportSource201.ReportDocument = Nothing
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina.ReportSource = instanceReportSource201
        Me.Subreport_DistribuicaoAvaliacoesPorDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367))
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.500000476837158)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox61, Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.088541708886623383), Telerik.Reporting.Drawing.Unit.Cm(1.2440551519393921))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.711459159851074), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox61.Style.Color = System.Drawing.Color.Navy
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "QUADRO 2 - Análise do Insucesso/ Qualidade do sucesso por disciplina (apenas nota" & _
            "s quantitativas)"
        '
        'Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina
        '
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina.KeepTogether = False
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4619252681732178), Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212))
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina.Name = "Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina"
        instanceReportSource5.ReportDocument = Nothing
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina.ReportSource = instanceReportSource5
        Me.Subreport_AnaliseInsucessoQualidadeSucessoPorDisciplina.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.536670684814453), Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367))
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = False
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(12.299800872802734)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox77, Me.Subreport_GraficoAvaliacao})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.900418221950531))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "QUADRO 3 - Gráfico de Avaliação da Turma (apenas notas quantitativas)"
        '
        'Subreport_GraficoAvaliacao
        '
        Me.Subreport_GraficoAvaliacao.KeepTogether = False
        Me.Subreport_GraficoAvaliacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999403953552), Telerik.Reporting.Drawing.Unit.Cm(1.7000011205673218))
        Me.Subreport_GraficoAvaliacao.Name = "Subreport_GraficoAvaliacao"
        instanceReportSource202.ReportDocument = Nothing
        Me.Subreport_GraficoAvaliacao.ReportSource = instanceReportSource202
        Me.Subreport_GraficoAvaliacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(17.899999618530273), Telerik.Reporting.Drawing.Unit.Cm(10.099998474121094))
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Mm(1.3229160308837891)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.Visible = False
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2997965812683105)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.Subreport_DistribuicaoAvaliacoesPorAlunos})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.167712926864624))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "QUADRO 4 - Distribuição de avaliações por alunos (apenas notas quantitativas)"
        '
        'Subreport_DistribuicaoAvaliacoesPorAlunos
        '
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos.KeepTogether = False
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.9002004861831665))
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos.Name = "Subreport_DistribuicaoAvaliacoesPorAlunos"
        instanceReportSource203.ReportDocument = Nothing
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos.ReportSource = instanceReportSource203
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(4.999998092651367))
        '
        'groupFooterSection5
        '
        Me.groupFooterSection5.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection5.Name = "groupFooterSection5"
        Me.groupFooterSection5.Style.Visible = False
        '
        'groupHeaderSection5
        '
        Me.groupHeaderSection5.Height = Telerik.Reporting.Drawing.Unit.Cm(6.700403213500977)
        Me.groupHeaderSection5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Subreport_DistribuicaoAvaliacoesPorAlunos2})
        Me.groupHeaderSection5.Name = "groupHeaderSection5"
        Me.groupHeaderSection5.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection5.Style.Visible = True
        '
        'Subreport_DistribuicaoAvaliacoesPorAlunos2
        '
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2.KeepTogether = False
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732), Telerik.Reporting.Drawing.Unit.Cm(1.2004015445709229))
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2.Name = "Subreport_DistribuicaoAvaliacoesPorAlunos2"
        instanceReportSource204.ReportDocument = Nothing
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2.ReportSource = instanceReportSource204
        Me.Subreport_DistribuicaoAvaliacoesPorAlunos2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(4.999998092651367))
        '
        'groupFooterSection6
        '
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection6.Name = "groupFooterSection6"
        Me.groupFooterSection6.Style.Visible = False
        '
        'groupHeaderSection6
        '
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(5.50040340423584)
        Me.groupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel22, Me.PanelQuadro5, Me.Panel23})
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        Me.groupHeaderSection6.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'Panel22
        '
        Me.Panel22.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel22.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtQuadro5})
        Me.Panel22.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144))
        '
        'txtQuadro5
        '
        Me.txtQuadro5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883))
        Me.txtQuadro5.Name = "txtQuadro5"
        Me.txtQuadro5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.51907360553741455))
        Me.txtQuadro5.Style.Color = System.Drawing.Color.Navy
        Me.txtQuadro5.Style.Font.Bold = True
        Me.txtQuadro5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtQuadro5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtQuadro5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtQuadro5.Value = "QUADRO 5a e 5b - Análise estatística da turma (*)"
        '
        'PanelQuadro5
        '
        Me.PanelQuadro5.Docking = Telerik.Reporting.DockingStyle.Top
        Me.PanelQuadro5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TableQuadro5a})
        Me.PanelQuadro5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.1999977827072144))
        Me.PanelQuadro5.Name = "PanelQuadro5"
        Me.PanelQuadro5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(2.0998008251190186))
        '
        'TableQuadro5a
        '
        Me.TableQuadro5a.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnalisesEstatisticaTurma5a"))
        Me.TableQuadro5a.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.3513884544372559)))
        Me.TableQuadro5a.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4463884830474854)))
        Me.TableQuadro5a.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4463884830474854)))
        Me.TableQuadro5a.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.54579770565032959)))
        Me.TableQuadro5a.Body.SetCellContent(0, 0, Me.TextBox183)
        Me.TableQuadro5a.Body.SetCellContent(0, 1, Me.TextBox185)
        Me.TableQuadro5a.Body.SetCellContent(0, 2, Me.TextBox187)
        tableGroup9.Name = "tableGroup9"
        tableGroup9.ReportItem = Me.TextBox182
        tableGroup10.Name = "tableGroup10"
        tableGroup10.ReportItem = Me.TextBox184
        tableGroup11.Name = "tableGroup11"
        tableGroup11.ReportItem = Me.TextBox186
        Me.TableQuadro5a.ColumnGroups.Add(tableGroup9)
        Me.TableQuadro5a.ColumnGroups.Add(tableGroup10)
        Me.TableQuadro5a.ColumnGroups.Add(tableGroup11)
        Me.TableQuadro5a.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox183, Me.TextBox185, Me.TextBox187, Me.TextBox182, Me.TextBox184, Me.TextBox186})
        Me.TableQuadro5a.KeepTogether = False
        Me.TableQuadro5a.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4433839321136475), Telerik.Reporting.Drawing.Unit.Cm(0.39999818801879883))
        Me.TableQuadro5a.Name = "TableQuadro5a"
        tableGroup17.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup17.Name = "detailTableGroup3"
        Me.TableQuadro5a.RowGroups.Add(tableGroup17)
        Me.TableQuadro5a.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.244166374206543), Telerik.Reporting.Drawing.Unit.Cm(1.4190737009048462))
        Me.TableQuadro5a.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TableQuadro5a.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3513889312744141), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox183.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox183.Style.Color = System.Drawing.Color.Gray
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "=Fields.Descritor"
        '
        'TextBox185
        '
        formattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""TableQuadro5a"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule1.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "=Fields.Turma"
        '
        'TextBox187
        '
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule1})
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "=Fields.Ano"
        '
        'Panel23
        '
        Me.Panel23.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel23.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table5})
        Me.Panel23.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(3.2997984886169434))
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328), Telerik.Reporting.Drawing.Unit.Cm(2.200505256652832))
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnalisesEstatisticaTurma5b"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5414930582046509)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox189)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox191)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox193)
        tableGroup12.Name = "tableGroup12"
        tableGroup12.ReportItem = Me.TextBox188
        tableGroup13.Name = "tableGroup13"
        tableGroup13.ReportItem = Me.TextBox190
        tableGroup14.Name = "tableGroup14"
        tableGroup14.ReportItem = Me.TextBox192
        Me.Table5.ColumnGroups.Add(tableGroup12)
        Me.Table5.ColumnGroups.Add(tableGroup13)
        Me.Table5.ColumnGroups.Add(tableGroup14)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox189, Me.TextBox191, Me.TextBox193, Me.TextBox188, Me.TextBox190, Me.TextBox192})
        Me.Table5.KeepTogether = False
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.4433839321136475), Telerik.Reporting.Drawing.Unit.Cm(0.40019842982292175))
        Me.Table5.Name = "Table5"
        tableGroup16.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup16.Name = "detailTableGroup4"
        Me.Table5.RowGroups.Add(tableGroup16)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.445000171661377), Telerik.Reporting.Drawing.Unit.Cm(1.553934931755066))
        Me.Table5.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table5.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Table5.StyleName = ""
        '
        'TextBox189
        '
        formattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule2.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule2})
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "=Fields.NumNegativas"
        '
        'TextBox191
        '
        formattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule3.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule3})
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "=Fields.NumAlunos"
        '
        'TextBox193
        '
        formattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule4.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule4})
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "=Fields.PercentagemAlunos"
        '
        'groupFooterSection7
        '
        Me.groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Mm(1)
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupFooterSection7.Style.Visible = False
        '
        'groupHeaderSection7
        '
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(10.611906051635742)
        Me.groupHeaderSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox194, Me.TextBox201, Me.TextBox220, Me.TextBox233, Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel, Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel, Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao})
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupHeaderSection7.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox194
        '
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458231732249264), Telerik.Reporting.Drawing.Unit.Cm(0.20040442049503326))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.532567977905273), Telerik.Reporting.Drawing.Unit.Cm(0.99979519844055176))
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Bold = True
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "QUADRO 6a, 6b e 6c - Distribuição da avaliação dos alunos em função do nivel habil" & _
            "itacional dos pais e encarregados de educação  "
        '
        'TextBox201
        '
        Me.TextBox201.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188), Telerik.Reporting.Drawing.Unit.Cm(1.7314494848251343))
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006))
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox201.Value = "Maior nivel habilitacional dos pais"
        '
        'TextBox220
        '
        Me.TextBox220.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188), Telerik.Reporting.Drawing.Unit.Cm(4.854373931884766))
        Me.TextBox220.Name = "TextBox220"
        Me.TextBox220.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006))
        Me.TextBox220.Style.Color = System.Drawing.Color.Navy
        Me.TextBox220.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox220.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox220.Value = "Menor nivel habilitacional dos pais"
        '
        'TextBox233
        '
        Me.TextBox233.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2812230587005615), Telerik.Reporting.Drawing.Unit.Cm(8.100202560424805))
        Me.TextBox233.Name = "TextBox233"
        Me.TextBox233.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.307162284851074), Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006))
        Me.TextBox233.Style.Color = System.Drawing.Color.Navy
        Me.TextBox233.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox233.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox233.Value = "Nivel habilitacional do Encarregado de Educação"
        '
        'Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel
        '
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel.KeepTogether = False
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2908382415771484), Telerik.Reporting.Drawing.Unit.Cm(2.031649112701416))
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel.Name = "Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel"
        instanceReportSource6.ReportDocument = Nothing
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel.ReportSource = instanceReportSource6
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMaiorNivel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.909999966621399))
        '
        'Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel
        '
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel.KeepTogether = False
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.290839195251465), Telerik.Reporting.Drawing.Unit.Cm(5.154572010040283))
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel.Name = "Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel"
        instanceReportSource7.ReportDocument = Nothing
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel.ReportSource = instanceReportSource7
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosMenorNivel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.909999966621399))
        '
        'Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao
        '
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao.KeepTogether = False
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.290839195251465), Telerik.Reporting.Drawing.Unit.Cm(8.40040397644043))
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao.Name = "Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao"
        instanceReportSource8.ReportDocument = Nothing
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao.ReportSource = instanceReportSource8
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosNivelEncarregadoEducacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.909999966621399))
        '
        'groupFooterSection8
        '
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Mm(0)
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.groupFooterSection8.Style.Visible = False
        '
        'groupHeaderSection8
        '
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8004093170166016)
        Me.groupHeaderSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox253, Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero})
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupHeaderSection8.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox253
        '
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026458231732249264), Telerik.Reporting.Drawing.Unit.Cm(0.58849120140075684))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox253.Style.Color = System.Drawing.Color.Navy
        Me.TextBox253.Style.Font.Bold = True
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "QUADRO 7 - Distribuição da avaliação dos alunos em função do género (*)habilitaci" & _
            "onal dos pais (*)"
        '
        'Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero
        '
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero.KeepTogether = False
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1668736934661865), Telerik.Reporting.Drawing.Unit.Cm(1.5876872539520264))
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero.Name = "Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero"
        instanceReportSource205.ReportDocument = Nothing
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero.ReportSource = instanceReportSource205
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoGenero.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.909999966621399))
        '
        'groupFooterSection9
        '
        Me.groupFooterSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.groupFooterSection9.KeepTogether = True
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.groupFooterSection9.Style.Visible = False
        '
        'groupHeaderSection9
        '
        Me.groupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(4.288086891174316)
        Me.groupHeaderSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox272, Me.TextBox273, Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE})
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        '
        'TextBox272
        '
        Me.TextBox272.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563))
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.28156852722168), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Bold = True
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "QUADRO 8 - Distribuição da avaliação dos alunos em função do escalão ASE (*)"
        '
        'TextBox273
        '
        Me.TextBox273.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1668734550476074), Telerik.Reporting.Drawing.Unit.Cm(3.3790619373321533))
        Me.TextBox273.Name = "TextBox273"
        Me.TextBox273.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.099999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox273.Style.Color = System.Drawing.Color.Navy
        Me.TextBox273.Style.Font.Bold = False
        Me.TextBox273.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox273.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox273.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox273.Value = " * Apenas notas quantitativas"
        '
        'Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE
        '
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE.KeepTogether = False
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1668736934661865), Telerik.Reporting.Drawing.Unit.Cm(1.4688702821731567))
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE.Name = "Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE"
        instanceReportSource9.ReportDocument = Nothing
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE.ReportSource = instanceReportSource9
        Me.Subreport_DistribuicaoDaAvaliacaoDosAlunosEmFuncaoDoEscalaoASE.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800000190734863), Telerik.Reporting.Drawing.Unit.Cm(1.909999966621399))
        '
        'groupFooterSection10
        '
        Me.groupFooterSection10.Height = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.groupFooterSection10.Name = "groupFooterSection10"
        Me.groupFooterSection10.Style.Visible = False
        '
        'groupHeaderSection10
        '
        Me.groupHeaderSection10.Height = Telerik.Reporting.Drawing.Unit.Cm(8.119999885559082)
        Me.groupHeaderSection10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox296, Me.TextBox297, Me.TextBox298, Me.Table14})
        Me.groupHeaderSection10.Name = "groupHeaderSection10"
        '
        'TextBox296
        '
        Me.TextBox296.KeepTogether = False
        Me.TextBox296.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.51286762952804565), Telerik.Reporting.Drawing.Unit.Cm(3.0991942882537842))
        Me.TextBox296.Name = "TextBox296"
        Me.TextBox296.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.320625305175781), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776))
        Me.TextBox296.Style.Color = System.Drawing.Color.Navy
        Me.TextBox296.Style.Font.Bold = False
        Me.TextBox296.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox296.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox296.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox296.Value = "** Apenas faltas injustificadas e disciplinares"
        '
        'TextBox297
        '
        Me.TextBox297.KeepTogether = False
        Me.TextBox297.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.311368465423584), Telerik.Reporting.Drawing.Unit.Cm(7.1005983352661133))
        Me.TextBox297.Name = "TextBox297"
        Me.TextBox297.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.9013996124267578), Telerik.Reporting.Drawing.Unit.Cm(0.60241800546646118))
        Me.TextBox297.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox297.Style.Color = System.Drawing.Color.Black
        Me.TextBox297.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox297.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox297.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox297.Value = "= Fields.DiretorTurma"
        '
        'TextBox298
        '
        Me.TextBox298.KeepTogether = False
        Me.TextBox298.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.8015167713165283), Telerik.Reporting.Drawing.Unit.Cm(6.7006030082702637))
        Me.TextBox298.Name = "TextBox298"
        Me.TextBox298.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.500000238418579), Telerik.Reporting.Drawing.Unit.Cm(0.41906678676605225))
        Me.TextBox298.Style.Color = System.Drawing.Color.Black
        Me.TextBox298.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox298.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox298.Value = "O(a) Diretor(a) de Turma"
        '
        'Table14
        '
        Me.Table14.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaListaF"))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.556245803833008)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.556245803833008)))
        Me.Table14.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.429371356964111)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49729159474372864)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4101041555404663)))
        Me.Table14.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209)))
        Me.Table14.Body.SetCellContent(1, 0, Me.HtmlTextBox2, 1, 3)
        Me.Table14.Body.SetCellContent(0, 0, Me.TextBox180, 1, 3)
        Me.Table14.Body.SetCellContent(2, 0, Me.TextBox294)
        Me.Table14.Body.SetCellContent(2, 1, Me.TextBox305)
        Me.Table14.Body.SetCellContent(2, 2, Me.TextBox399)
        tableGroup1.Name = "tableGroup20"
        tableGroup2.Name = "tableGroup21"
        tableGroup3.Name = "tableGroup22"
        Me.Table14.ColumnGroups.Add(tableGroup1)
        Me.Table14.ColumnGroups.Add(tableGroup2)
        Me.Table14.ColumnGroups.Add(tableGroup3)
        Me.Table14.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.HtmlTextBox2, Me.TextBox180, Me.TextBox294, Me.TextBox305, Me.TextBox399, Me.TextBox252})
        Me.Table14.KeepTogether = False
        Me.Table14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5128675699234009), Telerik.Reporting.Drawing.Unit.Cm(0.39919397234916687))
        Me.Table14.Name = "Table14"
        tableGroup5.Name = "group50"
        tableGroup8.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup8.Name = "detailTableGroup8"
        tableGroup15.Name = "group51"
        tableGroup7.ChildGroups.Add(tableGroup5)
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.ChildGroups.Add(tableGroup15)
        tableGroup7.Groupings.Add(New Telerik.Reporting.Grouping("Fields.Alinea"))
        tableGroup7.Name = "rowGroup"
        tableGroup7.ReportItem = Me.TextBox252
        tableGroup7.Sortings.Add(New Telerik.Reporting.Sorting("Fields.Alinea", Telerik.Reporting.SortDirection.Asc))
        Me.Table14.RowGroups.Add(tableGroup7)
        Me.Table14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.551861763000488), Telerik.Reporting.Drawing.Unit.Cm(1.5573956966400146))
        '
        'HtmlTextBox2
        '
        Me.HtmlTextBox2.Name = "HtmlTextBox2"
        Me.HtmlTextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.541863441467285), Telerik.Reporting.Drawing.Unit.Cm(0.4101041853427887))
        Me.HtmlTextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.HtmlTextBox2.Value = "{Fields.Texto}"
        '
        'TextBox180
        '
        Me.TextBox180.Name = "TextBox180"
        Me.TextBox180.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.541863441467285), Telerik.Reporting.Drawing.Unit.Cm(0.49729150533676147))
        Me.TextBox180.Style.Color = System.Drawing.Color.Gray
        Me.TextBox180.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox180.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox180.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox180.Value = "=Fields.TituloAlinea"
        '
        'TextBox294
        '
        Me.TextBox294.Name = "TextBox294"
        Me.TextBox294.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.556245803833008), Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209))
        Me.TextBox294.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox294.StyleName = ""
        '
        'TextBox305
        '
        Me.TextBox305.Name = "TextBox305"
        Me.TextBox305.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.556245803833008), Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209))
        Me.TextBox305.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox305.StyleName = ""
        '
        'TextBox399
        '
        Me.TextBox399.Name = "TextBox399"
        Me.TextBox399.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.429371356964111), Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209))
        Me.TextBox399.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox399.StyleName = ""
        '
        'pageHeaderSection1
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= PageNumber", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule5.Style.Visible = False
        Me.pageHeaderSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5})
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.6000000238418579)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox8})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999795913696289), Telerik.Reporting.Drawing.Unit.Cm(1.4299999475479126))
        Me.Panel1.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.Panel1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.800199508666992), Telerik.Reporting.Drawing.Unit.Cm(0.83854174613952637))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.199596405029297), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433))
        Me.TextBox9.Style.Color = System.Drawing.Color.Navy
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.Periodo"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.200000762939453), Telerik.Reporting.Drawing.Unit.Cm(0.83854174613952637))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999996185302734), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433))
        Me.TextBox10.Style.Color = System.Drawing.Color.Navy
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox10.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox10.Value = "= Fields.NomeTurma"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.500000953674316), Telerik.Reporting.Drawing.Unit.Cm(0.83854174613952637))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.3999994993209839), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433))
        Me.TextBox11.Style.Color = System.Drawing.Color.Navy
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox11.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox11.Value = "= Fields.AnoEscolar"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666), Telerik.Reporting.Drawing.Unit.Cm(0.92708367109298706))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.790287017822266), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433))
        Me.TextBox8.Style.Color = System.Drawing.Color.Navy
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox8.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox8.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.5), Telerik.Reporting.Drawing.Unit.Cm(0.10917453467845917))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2), Telerik.Reporting.Drawing.Unit.Cm(2))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(2.109375))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19), Telerik.Reporting.Drawing.Unit.Cm(0.49042469263076782))
        Me.txtNomeEscola.Style.BorderColor.Bottom = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.503808498382568), Telerik.Reporting.Drawing.Unit.Cm(3.1001038551330566))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.496089935302734), Telerik.Reporting.Drawing.Unit.Cm(0.56020855903625488))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Bold = True
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox3.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(3)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(3.1001040935516357))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5036082267761231), Telerik.Reporting.Drawing.Unit.Cm(0.56020843982696533))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8)
        Me.TextBox2.Style.LineColor = System.Drawing.Color.Black
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "{Fields.AnoLetivo}  {Fields.AnoEscolar}  {Fields.NomeTurma} {Fields.Periodo}"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table11})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6)
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.detail.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.detail.Style.Visible = False
        '
        'Table11
        '
        Me.Table11.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN)))
        Me.Table11.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123)))
        Me.Table11.Body.SetCellContent(0, 0, Me.Panel17)
        tableGroup6.Name = "tableGroup18"
        Me.Table11.ColumnGroups.Add(tableGroup6)
        Me.Table11.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel17})
        Me.Table11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5128675699234009), Telerik.Reporting.Drawing.Unit.Cm(44.70000457763672))
        Me.Table11.Name = "Table11"
        tableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup4.Name = "detailTableGroup6"
        Me.Table11.RowGroups.Add(tableGroup4)
        Me.Table11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123))
        '
        'Panel17
        '
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(Double.NaN), Telerik.Reporting.Drawing.Unit.Cm(1.299994945526123))
        Me.Panel17.StyleName = ""
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7190766334533691)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtTelfEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Black
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.Color = System.Drawing.Color.Gray
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtImpresso.Format = "{0:d}"
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(1.137708306312561))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.7889585494995117), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Bold = False
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtImpresso.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = ""
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.995208263397217), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148), Telerik.Reporting.Drawing.Unit.Cm(1.137708306312561))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4997997283935547), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148), Telerik.Reporting.Drawing.Unit.Cm(0.63499999046325684))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4997997283935547), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFaxEscola.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.998795509338379), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0029325485229492), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = ""
        '
        'TextBox293
        '
        Me.TextBox293.Name = "TextBox293"
        Me.TextBox293.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.76729166507720947))
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.20020055770874)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.TextBox3, Me.TextBox2, Me.Shape1})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98978042602539), Telerik.Reporting.Drawing.Unit.Cm(0.20000030100345612))
        Me.Shape1.Style.Color = System.Drawing.Color.Silver
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5)
        '
        'TextBox76
        '
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(1))
        Me.TextBox76.StyleName = ""
        '
        'TextBox301
        '
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761))
        Me.TextBox301.StyleName = ""
        '
        'TextBox302
        '
        Me.TextBox302.Name = "TextBox302"
        Me.TextBox302.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox302.StyleName = ""
        '
        'TextBox300
        '
        Me.TextBox300.Name = "TextBox300"
        Me.TextBox300.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.5))
        Me.TextBox300.StyleName = ""
        '
        'TextBox306
        '
        Me.TextBox306.Name = "TextBox306"
        Me.TextBox306.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761))
        Me.TextBox306.StyleName = ""
        '
        'TextBox307
        '
        Me.TextBox307.Name = "TextBox307"
        Me.TextBox307.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.835230827331543), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761))
        Me.TextBox307.StyleName = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(RelatorioEB135_RFP.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'group36
        '
        group36.GroupFooter = Me.groupFooterSection
        group36.GroupHeader = Me.groupHeaderSection
        group36.Name = "group37"
        '
        'group37
        '
        group37.GroupFooter = Me.groupFooterSection1
        group37.GroupHeader = Me.groupHeaderSection1
        group37.Name = "group38"
        '
        'group38
        '
        group38.GroupFooter = Me.groupFooterSection2
        group38.GroupHeader = Me.groupHeaderSection2
        group38.Name = "group39"
        '
        'group39
        '
        group39.GroupFooter = Me.groupFooterSection3
        group39.GroupHeader = Me.groupHeaderSection3
        group39.Name = "group40"
        '
        'group40
        '
        group40.GroupFooter = Me.groupFooterSection4
        group40.GroupHeader = Me.groupHeaderSection4
        group40.Name = "group41"
        '
        'group41
        '
        group41.GroupFooter = Me.groupFooterSection5
        group41.GroupHeader = Me.groupHeaderSection5
        group41.Name = "group42"
        '
        'group42
        '
        group42.GroupFooter = Me.groupFooterSection6
        group42.GroupHeader = Me.groupHeaderSection6
        group42.Name = "group43"
        '
        'group43
        '
        group43.GroupFooter = Me.groupFooterSection7
        group43.GroupHeader = Me.groupHeaderSection7
        group43.Name = "group44"
        '
        'group44
        '
        group44.GroupFooter = Me.groupFooterSection8
        group44.GroupHeader = Me.groupHeaderSection8
        group44.Name = "group45"
        '
        'group45
        '
        group45.GroupFooter = Me.groupFooterSection9
        group45.GroupHeader = Me.groupHeaderSection9
        group45.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        group45.Name = "group47"
        '
        'group46
        '
        group46.GroupFooter = Me.groupFooterSection10
        group46.GroupHeader = Me.groupHeaderSection10
        group46.Name = "group46"
        '
        'RelatorioEB135_RFP
        '
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group36, group37, group38, group39, group40, group41, group42, group43, group44, group45, group46})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.groupHeaderSection3, Me.groupFooterSection3, Me.groupHeaderSection4, Me.groupFooterSection4, Me.groupHeaderSection5, Me.groupFooterSection5, Me.groupHeaderSection6, Me.groupFooterSection6, Me.groupHeaderSection7, Me.groupFooterSection7, Me.groupHeaderSection8, Me.groupFooterSection8, Me.groupHeaderSection9, Me.groupFooterSection9, Me.groupHeaderSection10, Me.groupFooterSection10, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1})
        Me.Name = "Relatorio_EB135"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10), Telerik.Reporting.Drawing.Unit.Mm(10), Telerik.Reporting.Drawing.Unit.Cm(0), Telerik.Reporting.Drawing.Unit.Cm(0))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule2.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2)
        styleRule2.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule2})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.001728057861328)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
End Namespace
