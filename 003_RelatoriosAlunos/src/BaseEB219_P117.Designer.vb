Imports System.ComponentModel
Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
    Partial Public Class BaseEB219_P117
        Inherits Telerik.Reporting.Report
        Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
        Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
        Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
        Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents SubRptMedidasCorretivas As Telerik.Reporting.SubReport
        Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
        Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
        Friend WithEvents SubRptFaltasJustificadasPorRepor As Telerik.Reporting.SubReport
        Friend WithEvents SubRptCabecalho As Telerik.Reporting.SubReport
        Friend WithEvents PageHeaderSection1 As Telerik.Reporting.PageHeaderSection
        Friend WithEvents RodapeProfissional As Telerik.Reporting.Panel
        Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox37 As Telerik.Reporting.TextBox
        Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
        Private WithEvents pbImagemRodapeProfissional As Telerik.Reporting.PictureBox
        Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
        Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
        Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
        Friend WithEvents RodapeAlunos As Telerik.Reporting.Panel
        Private WithEvents TextBox30 As Telerik.Reporting.TextBox
        Private WithEvents TextBox2 As Telerik.Reporting.TextBox
        Private WithEvents TextBox253 As Telerik.Reporting.TextBox
        Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
        Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
        Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
        Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
        Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
        Friend WithEvents PainelAssinatura As Telerik.Reporting.Panel
        Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
        Friend WithEvents txtCargoGestao As Telerik.Reporting.TextBox
        Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
        Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
        Friend WithEvents SubRptFaltasInjustificadasPorRepor As Telerik.Reporting.SubReport
        Private WithEvents pbImagemRodapeAlunos As Telerik.Reporting.PictureBox
#Region "Component Designer generated code"
        Private Sub InitializeComponent()
            Dim instanceReportSource1 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
            Dim instanceReportSource2 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
            Dim instanceReportSource3 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
            Dim instanceReportSource4 As Telerik.Reporting.InstanceReportSource = New Telerik.Reporting.InstanceReportSource()
            Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
            Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
            Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
            Me.SubRptFaltasInjustificadasPorRepor = New Telerik.Reporting.SubReport()
            Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
            Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
            Me.SubRptFaltasJustificadasPorRepor = New Telerik.Reporting.SubReport()
            Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
            Me.SubRptMedidasCorretivas = New Telerik.Reporting.SubReport()
            Me.TextBox27 = New Telerik.Reporting.TextBox()
            Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
            Me.RodapeProfissional = New Telerik.Reporting.Panel()
            Me.TextBox1 = New Telerik.Reporting.TextBox()
            Me.TextBox37 = New Telerik.Reporting.TextBox()
            Me.TextBox17 = New Telerik.Reporting.TextBox()
            Me.pbImagemRodapeProfissional = New Telerik.Reporting.PictureBox()
            Me.txtEscolaLicenciada = New Telerik.Reporting.TextBox()
            Me.txtEmpresa = New Telerik.Reporting.TextBox()
            Me.txtNomeMod = New Telerik.Reporting.TextBox()
            Me.RodapeAlunos = New Telerik.Reporting.Panel()
            Me.TextBox30 = New Telerik.Reporting.TextBox()
            Me.TextBox2 = New Telerik.Reporting.TextBox()
            Me.TextBox253 = New Telerik.Reporting.TextBox()
            Me.txtEmailEscola = New Telerik.Reporting.TextBox()
            Me.txtTelfEscola = New Telerik.Reporting.TextBox()
            Me.txtFaxEscola = New Telerik.Reporting.TextBox()
            Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
            Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
            Me.PainelAssinatura = New Telerik.Reporting.Panel()
            Me.TextBox19 = New Telerik.Reporting.TextBox()
            Me.txtCargoGestao = New Telerik.Reporting.TextBox()
            Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
            Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
            Me.SubRptCabecalho = New Telerik.Reporting.SubReport()
            Me.PageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
            Me.pbImagemRodapeAlunos = New Telerik.Reporting.PictureBox()
            CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
            '
            'groupFooterSection1
            '
            Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.9000000953674316R)
            Me.groupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubRptFaltasInjustificadasPorRepor})
            Me.groupFooterSection1.KeepTogether = false
            Me.groupFooterSection1.Name = "groupFooterSection1"
            '
            'SubRptFaltasInjustificadasPorRepor
            '
            Me.SubRptFaltasInjustificadasPorRepor.KeepTogether = false
            Me.SubRptFaltasInjustificadasPorRepor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5999003648757935R))
            Me.SubRptFaltasInjustificadasPorRepor.Name = "SubRptFaltasInjustificadasPorRepor"
            instanceReportSource1.ReportDocument = Nothing
            Me.SubRptFaltasInjustificadasPorRepor.ReportSource = instanceReportSource1
            Me.SubRptFaltasInjustificadasPorRepor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
            '
            'groupHeaderSection1
            '
            Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229171931743622R)
            Me.groupHeaderSection1.Name = "groupHeaderSection1"
            Me.groupHeaderSection1.Style.Visible = false
            '
            'groupFooterSection
            '
            Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(2.90000057220459R)
            Me.groupFooterSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubRptFaltasJustificadasPorRepor})
            Me.groupFooterSection.KeepTogether = false
            Me.groupFooterSection.Name = "groupFooterSection"
            '
            'SubRptFaltasJustificadasPorRepor
            '
            Me.SubRptFaltasJustificadasPorRepor.KeepTogether = false
            Me.SubRptFaltasJustificadasPorRepor.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5999003648757935R))
            Me.SubRptFaltasJustificadasPorRepor.Name = "SubRptFaltasJustificadasPorRepor"
            instanceReportSource2.ReportDocument = Nothing
            Me.SubRptFaltasJustificadasPorRepor.ReportSource = instanceReportSource2
            Me.SubRptFaltasJustificadasPorRepor.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
            '
            'groupHeaderSection
            '
            Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0999996662139893R)
            Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubRptMedidasCorretivas, Me.TextBox27})
            Me.groupHeaderSection.KeepTogether = false
            Me.groupHeaderSection.Name = "groupHeaderSection"
            '
            'SubRptMedidasCorretivas
            '
            Me.SubRptMedidasCorretivas.KeepTogether = false
            Me.SubRptMedidasCorretivas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7000000476837158R))
            Me.SubRptMedidasCorretivas.Name = "SubRptMedidasCorretivas"
            instanceReportSource3.ReportDocument = Nothing
            Me.SubRptMedidasCorretivas.ReportSource = instanceReportSource3
            Me.SubRptMedidasCorretivas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
            '
            'TextBox27
            '
            Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.11791673302650452R))
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
            Me.TextBox27.Style.Color = System.Drawing.Color.Gray
            Me.TextBox27.Style.Font.Bold = true
            Me.TextBox27.Style.Font.Name = "Tahoma"
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.5R)
            Me.TextBox27.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.Value = "Medidas de Recuperação ou Corretivas por Aluno"
            '
            'pageFooterSection1
            '
            Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.47538423538208R)
            Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.RodapeProfissional, Me.RodapeAlunos, Me.PainelAssinatura})
            Me.pageFooterSection1.Name = "pageFooterSection1"
            Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'RodapeProfissional
            '
            Me.RodapeProfissional.Docking = Telerik.Reporting.DockingStyle.Bottom
            Me.RodapeProfissional.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.TextBox37, Me.TextBox17, Me.pbImagemRodapeProfissional, Me.txtEscolaLicenciada, Me.txtEmpresa, Me.txtNomeMod})
            Me.RodapeProfissional.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.775585651397705R))
            Me.RodapeProfissional.Name = "RodapeProfissional"
            Me.RodapeProfissional.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277R), Telerik.Reporting.Drawing.Unit.Cm(1.6997984647750854R))
            Me.RodapeProfissional.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            '
            'TextBox1
            '
            Me.TextBox1.Format = "{0:d}"
            Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.62645721435547R), Telerik.Reporting.Drawing.Unit.Cm(0.2256951928138733R))
            Me.TextBox1.Name = "TextBox1"
            Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox1.Style.Font.Name = "Tahoma"
            Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox1.Value = "= Now()"
            '
            'TextBox37
            '
            Me.TextBox37.Format = "{0:t}"
            Me.TextBox37.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.62645721435547R), Telerik.Reporting.Drawing.Unit.Cm(0.6754872798919678R))
            Me.TextBox37.Name = "TextBox37"
            Me.TextBox37.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox37.Style.Font.Name = "Tahoma"
            Me.TextBox37.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox37.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox37.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox37.Value = "= Now()"
            '
            'TextBox17
            '
            Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.4304141998291R), Telerik.Reporting.Drawing.Unit.Cm(0.2256951928138733R))
            Me.TextBox17.Name = "TextBox17"
            Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.123857021331787R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox17.Style.Font.Name = "Tahoma"
            Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.TextBox17.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox17.Value = "Impresso em:"
            '
            'pbImagemRodapeProfissional
            '
            Me.pbImagemRodapeProfissional.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.180208206176758R), Telerik.Reporting.Drawing.Unit.Cm(0.35798725485801697R))
            Me.pbImagemRodapeProfissional.Name = "pbImagemRodapeProfissional"
            Me.pbImagemRodapeProfissional.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
            Me.pbImagemRodapeProfissional.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            '
            'txtEscolaLicenciada
            '
            Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1517372131347656R))
            Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
            Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtEscolaLicenciada.Style.Font.Name = "Tahoma"
            Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEscolaLicenciada.Value = ""
            '
            'txtEmpresa
            '
            Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.7019451856613159R))
            Me.txtEmpresa.Name = "txtEmpresa"
            Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtEmpresa.Style.Font.Name = "Tahoma"
            Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtEmpresa.Value = ""
            '
            'txtNomeMod
            '
            Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2521543502807617R))
            Me.txtNomeMod.Name = "txtNomeMod"
            Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.599899768829346R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtNomeMod.Style.Font.Name = "Tahoma"
            Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
            Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtNomeMod.Value = ""
            '
            'RodapeAlunos
            '
            Me.RodapeAlunos.Docking = Telerik.Reporting.DockingStyle.Bottom
            Me.RodapeAlunos.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox30, Me.TextBox2, Me.TextBox253, Me.txtEmailEscola, Me.txtTelfEscola, Me.txtFaxEscola, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.pbImagemRodapeAlunos})
            Me.RodapeAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.599702000617981R))
            Me.RodapeAlunos.Name = "RodapeAlunos"
            Me.RodapeAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277R), Telerik.Reporting.Drawing.Unit.Cm(2.1758837699890137R))
            Me.RodapeAlunos.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
            '
            'TextBox30
            '
            Me.TextBox30.Format = "{0:d}"
            Me.TextBox30.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5077083110809326R), Telerik.Reporting.Drawing.Unit.Cm(0.8758832216262817R))
            Me.TextBox30.Name = "TextBox30"
            Me.TextBox30.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.69812536239624R), Telerik.Reporting.Drawing.Unit.Cm(0.3966735303401947R))
            Me.TextBox30.Style.Color = System.Drawing.Color.Gray
            Me.TextBox30.Style.Font.Bold = false
            Me.TextBox30.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox30.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox30.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox30.Value = "= Now()"
            '
            'TextBox2
            '
            Me.TextBox2.Format = "{0:d}"
            Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.8725565075874329R))
            Me.TextBox2.Name = "TextBox2"
            Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.4810495376586914R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
            Me.TextBox2.Style.Color = System.Drawing.Color.Gray
            Me.TextBox2.Style.Font.Bold = false
            Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
            Me.TextBox2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox2.Value = "Impresso em:"
            '
            'TextBox253
            '
            Me.TextBox253.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.00020186105393804610R))
            Me.TextBox253.Name = "TextBox253"
            Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.00003051757812R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
            Me.TextBox253.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox253.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox253.Value = ""
            '
            'txtEmailEscola
            '
            Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(1.1139274835586548R))
            Me.txtEmailEscola.Name = "txtEmailEscola"
            Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(96.35515594482422R), Telerik.Reporting.Drawing.Unit.Cm(0.396673321723938R))
            Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtEmailEscola.Value = ""
            '
            'txtTelfEscola
            '
            Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.627290725708008R), Telerik.Reporting.Drawing.Unit.Cm(0.31685081124305725R))
            Me.txtTelfEscola.Name = "txtTelfEscola"
            Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtTelfEscola.Value = ""
            '
            'txtFaxEscola
            '
            Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.627290725708008R), Telerik.Reporting.Drawing.Unit.Cm(0.7170508503913879R))
            Me.txtFaxEscola.Name = "txtFaxEscola"
            Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(40.00003433227539R), Telerik.Reporting.Drawing.Unit.Cm(0.3966749608516693R))
            Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtFaxEscola.Value = ""
            '
            'txtIDRelatorio
            '
            Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.31685081124305725R))
            Me.txtIDRelatorio.Name = "txtIDRelatorio"
            Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(39.950080871582031R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
            Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtIDRelatorio.Value = ""
            '
            'txtMoradaEscola
            '
            Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.None
            Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.021666526794434R), Telerik.Reporting.Drawing.Unit.Cm(0.31685081124305725R))
            Me.txtMoradaEscola.Name = "txtMoradaEscola"
            Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.605424880981445R), Telerik.Reporting.Drawing.Unit.Cm(0.40000054240226746R))
            Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
            Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
            Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtMoradaEscola.Value = ""
            '
            'PainelAssinatura
            '
            Me.PainelAssinatura.Docking = Telerik.Reporting.DockingStyle.Bottom
            Me.PainelAssinatura.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox19, Me.txtCargoGestao})
            Me.PainelAssinatura.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.000000011134533295376059R))
            Me.PainelAssinatura.Name = "PainelAssinatura"
            Me.PainelAssinatura.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277.0R), Telerik.Reporting.Drawing.Unit.Cm(1.599702000617981R))
            Me.PainelAssinatura.Style.Visible = true
            '
            'TextBox19
            '
            Me.TextBox19.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.761458694934845R))
            Me.TextBox19.Name = "TextBox19"
            Me.TextBox19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.489389419555664R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.TextBox19.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.TextBox19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.TextBox19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox19.Value = " "
            '
            'txtCargoGestao
            '
            Me.txtCargoGestao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.999900817871094R), Telerik.Reporting.Drawing.Unit.Cm(0.1529170125722885R))
            Me.txtCargoGestao.Name = "txtCargoGestao"
            Me.txtCargoGestao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.489389419555664R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
            Me.txtCargoGestao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
            Me.txtCargoGestao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.txtCargoGestao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.txtCargoGestao.Value = ""
            '
            'ObjectDataSource1
            '
            Me.ObjectDataSource1.Name = "ObjectDataSource1"
            '
            'ReportHeaderSection1
            '
            Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(2.8001000881195068R)
            Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubRptCabecalho})
            Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
            '
            'SubRptCabecalho
            '
            Me.SubRptCabecalho.Docking = Telerik.Reporting.DockingStyle.Fill
            Me.SubRptCabecalho.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010002215276472270R), Telerik.Reporting.Drawing.Unit.Cm(0.000099921220680698752R))
            Me.SubRptCabecalho.Name = "SubRptCabecalho"
            instanceReportSource4.ReportDocument = Nothing
            Me.SubRptCabecalho.ReportSource = instanceReportSource4
            Me.SubRptCabecalho.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(277R), Telerik.Reporting.Drawing.Unit.Cm(2.8001000881195068R))
            '
            'PageHeaderSection1
            '
            Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.49989986419677734R)
            Me.PageHeaderSection1.Name = "PageHeaderSection1"
            '
            'pbImagemRodapeAlunos
            '
            Me.pbImagemRodapeAlunos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.180209159851074R), Telerik.Reporting.Drawing.Unit.Cm(0.8758832216262817R))
            Me.pbImagemRodapeAlunos.Name = "pbImagemRodapeAlunos"
            Me.pbImagemRodapeAlunos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.949999988079071R))
            Me.pbImagemRodapeAlunos.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
            '
            'BaseEB219_P117
            '
            Me.DataSource = Me.ObjectDataSource1
            group1.GroupFooter = Me.groupFooterSection1
            group1.GroupHeader = Me.groupHeaderSection1
            group1.Name = "group1"
            group.GroupFooter = Me.groupFooterSection
            group.GroupHeader = Me.groupHeaderSection
            group.Name = "group"
            Me.Groups.AddRange(New Telerik.Reporting.Group() {group1, group})
            Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection, Me.groupFooterSection, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.PageHeaderSection1})
            Me.Name = "RelatorioMedidasCorretivas_P117"
            Me.PageSettings.Landscape = true
            Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
            Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
            Me.Style.BackgroundColor = System.Drawing.Color.White
            StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
            StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
            Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
            Me.Width = Telerik.Reporting.Drawing.Unit.Mm(277R)
            CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

        End Sub
#End Region
    End Class
End Namespace
