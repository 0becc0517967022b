Namespace Relatorios.Alunos.S003_Anual
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart12()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        'TextBox223
        '
        Me.TextBox223.Name = "TextBox223"
        Me.TextBox223.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4491156339645386R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999165534973R))
        Me.TextBox223.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox223.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox223.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox223.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox223.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox223.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox223.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox223.Style.Color = System.Drawing.Color.Black
        Me.TextBox223.Style.Font.Name = "Arial"
        Me.TextBox223.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox223.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox223.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox223.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox223.Value = "= Fields.Disc6_CF"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.8000001907348633R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtAnoLetivo, Me.TextBox225, Me.TextBox228, Me.TextBox229, Me.TextBox274, Me.TextBox275, Me.pbLogoCentral, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.txtTituloReport})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Left
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.9368748664855957R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(216.9990234375R), Telerik.Reporting.Drawing.Unit.Cm(0.59989964962005615R))
        Me.TextBox2.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.Color = System.Drawing.Color.White
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox2.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox2.Value = "= Fields.NomeCurso"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.CanGrow = False
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.7570831775665283R))
        Me.txtAnoLetivo.Multiline = False
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9261493682861328R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.Font.Bold = True
        Me.txtAnoLetivo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = "{Fields.AnoLetivo} / {Fields.Ano} - Turma {Fields.Turma} "
        '
        'TextBox225
        '
        Me.TextBox225.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.3769435882568359R), Telerik.Reporting.Drawing.Unit.Cm(3.7570831775665283R))
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5443971157073975R), Telerik.Reporting.Drawing.Unit.Cm(0.5088497400283813R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox225.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.Color = System.Drawing.Color.White
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "Escola"
        '
        'TextBox228
        '
        Me.TextBox228.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.9215412139892578R), Telerik.Reporting.Drawing.Unit.Cm(3.76593279838562R))
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.195602416992188R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.Color = System.Drawing.Color.Black
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "= Fields.Escola"
        '
        'TextBox229
        '
        Me.TextBox229.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.555845260620117R), Telerik.Reporting.Drawing.Unit.Cm(3.7570831775665283R))
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4999955892562866R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "Afixado em:"
        '
        'TextBox274
        '
        Me.TextBox274.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.056041717529297R), Telerik.Reporting.Drawing.Unit.Cm(3.76593279838562R))
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5294029712677002R), Telerik.Reporting.Drawing.Unit.Cm(0.49115058779716492R))
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "_____/_____/_____"
        '
        'TextBox275
        '
        Me.TextBox275.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.7516665458679199R))
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox275.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox275.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox275.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox275.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox275.Value = " "
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.99104118347168R), Telerik.Reporting.Drawing.Unit.Cm(0.55562496185302734R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.1431250572204590R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.283332824707031R), Telerik.Reporting.Drawing.Unit.Cm(0.55562496185302734R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.059999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.39687499403953552R), Telerik.Reporting.Drawing.Unit.Cm(0.55562496185302734R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtTituloReport
        '
        Me.txtTituloReport.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Left Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtTituloReport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(2.9368748664855957R))
        Me.txtTituloReport.Name = "txtTituloReport"
        Me.txtTituloReport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(59.999576568603516R), Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R))
        Me.txtTituloReport.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloReport.Style.Color = System.Drawing.Color.White
        Me.txtTituloReport.Style.Font.Bold = True
        Me.txtTituloReport.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtTituloReport.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtTituloReport.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloReport.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloReport.Value = "PAUTA ANUAL"
        '
        'TextBox121
        '
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999920725822449R), Telerik.Reporting.Drawing.Unit.Cm(0.49999940395355225R))
        Me.TextBox121.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox121.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox121.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox121.Style.Color = System.Drawing.Color.Black
        Me.TextBox121.Style.Font.Name = "Arial"
        Me.TextBox121.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox121.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox121.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox121.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox121.Value = "= Fields.AV1"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.0799996852874756R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox130, Me.txtIDRelatorio, Me.TextBox133, Me.TextBox134, Me.TextBox135, Me.TextBox136, Me.TextBox129, Me.Shape1, Me.TextBox1, Me.TextBox3})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox130
        '
        Me.TextBox130.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.584659576416016R), Telerik.Reporting.Drawing.Unit.Cm(1.4800000190734863R))
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0570032596588135R), Telerik.Reporting.Drawing.Unit.Cm(0.49990004301071167R))
        Me.TextBox130.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox130.Value = "_____/_____/_____"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2916664630174637E-02R), Telerik.Reporting.Drawing.Unit.Cm(0.92437499761581421R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.8000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        '
        'TextBox133
        '
        Me.TextBox133.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.58784294128418R), Telerik.Reporting.Drawing.Unit.Cm(0.89791673421859741R))
        Me.TextBox133.Name = "TextBox133"
        Me.TextBox133.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0538189411163330R), Telerik.Reporting.Drawing.Unit.Cm(0.58188307285308838R))
        Me.TextBox133.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox133.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox133.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox133.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox133.Value = "Data da reunião:"
        '
        'TextBox134
        '
        Me.TextBox134.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20), Telerik.Reporting.Drawing.Unit.Cm(0.87990021705627441R))
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000002861022949R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.TextBox134.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox134.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox134.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox134.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox134.Value = "O(A) {Fields.OrgaoGestao}"
        '
        'TextBox135
        '
        Me.TextBox135.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.87999957799911499R))
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.0919841527938843R))
        Me.TextBox135.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox135.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox135.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox135.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox135.Value = "O(A) {Fields.Secretario}"
        '
        'TextBox136
        '
        Me.TextBox136.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.100000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.87990021705627441R))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.1000000238418579R))
        Me.TextBox136.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox136.Value = "O(A) {Fields.DTNome}"
        '
        'TextBox129
        '
        Me.TextBox129.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.0812397003173828R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox129.Name = "TextBox129"
        Me.TextBox129.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0187602043151855R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox129.Style.Color = System.Drawing.Color.Gray
        Me.TextBox129.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox129.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox129.Value = "Alunos - {Fields.NumeroAlunos}"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700088500976562R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(0.86791616678237915R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.4595603942871094R), Telerik.Reporting.Drawing.Unit.Cm(1.1119838953018188R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Black
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.TextBox1.Value = "= Fields.Alienas"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1001999378204346R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(24.541362762451172R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.TextBox3.Style.Color = System.Drawing.Color.Gray
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "AM - Anulou matricula; TR - Transferido; EF - Excluido por faltas; CIF - Classifi" &
            "cação Interna Final; CF - Classificação Final"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES.Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'Relatorio
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupHeader = Me.groupHeaderClassico
        group1.Name = "group12"
        group2.GroupHeader = Me.groupHeaderSemestral
        group2.Name = "group19"
        group3.GroupHeader = Me.groupHeaderTrimestral
        group3.Name = "group25"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group2, group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderClassico, Me.groupHeaderSemestral, Me.groupHeaderTrimestral, Me.pageHeaderSection1, Me.pageFooterSection1})
        Me.Name = "RelatorioS003EX"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R), Telerik.Reporting.Drawing.Unit.Mm(0.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277.00088500976562R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
