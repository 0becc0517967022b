Imports System.Drawing
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Class MapaTransportes
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtTitulo As Telerik.Reporting.TextBox
    Friend WithEvents txtAnoMes As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txtHeaderNome As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderDatas As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderLocalSaidaDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderNumeroKM As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderTipoTransporte As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderValorKM As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderValorTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderAnexos As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents txtCellNome As Telerik.Reporting.TextBox
    Friend WithEvents txtCellDatas As Telerik.Reporting.TextBox
    Friend WithEvents txtCellLocalSaidaDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtCellNumeroKM As Telerik.Reporting.TextBox
    Friend WithEvents txtCellTipoTransporte As Telerik.Reporting.TextBox
    Friend WithEvents txtCellValorKM As Telerik.Reporting.TextBox
    Friend WithEvents txtCellValorTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtCellAnexos As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents panelTotais As Telerik.Reporting.Panel
    Friend WithEvents txtFooterTotalLabel As Telerik.Reporting.TextBox
    Friend WithEvents txtFooterTotalKM As Telerik.Reporting.TextBox
    Friend WithEvents txtFooterTotalValorTotal As Telerik.Reporting.TextBox

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim tableGroup111 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup121 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup131 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup141 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup151 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup161 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup171 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup181 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtHeaderNome = New Telerik.Reporting.TextBox()
        Me.txtHeaderDatas = New Telerik.Reporting.TextBox()
        Me.txtHeaderLocalSaidaDestino = New Telerik.Reporting.TextBox()
        Me.txtHeaderNumeroKM = New Telerik.Reporting.TextBox()
        Me.txtHeaderTipoTransporte = New Telerik.Reporting.TextBox()
        Me.txtHeaderValorKM = New Telerik.Reporting.TextBox()
        Me.txtHeaderValorTotal = New Telerik.Reporting.TextBox()
        Me.txtHeaderAnexos = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.txtNomeEscola = New Telerik.Reporting.TextBox()
        Me.pbLogoCentral = New Telerik.Reporting.PictureBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtTitulo = New Telerik.Reporting.TextBox()
        Me.txtAnoMes = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Table1 = New Telerik.Reporting.Table()
        Me.txtCellNome = New Telerik.Reporting.TextBox()
        Me.txtCellDatas = New Telerik.Reporting.TextBox()
        Me.txtCellLocalSaidaDestino = New Telerik.Reporting.TextBox()
        Me.txtCellNumeroKM = New Telerik.Reporting.TextBox()
        Me.txtCellTipoTransporte = New Telerik.Reporting.TextBox()
        Me.txtCellValorKM = New Telerik.Reporting.TextBox()
        Me.txtCellValorTotal = New Telerik.Reporting.TextBox()
        Me.txtCellAnexos = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.txtImpresso = New Telerik.Reporting.TextBox()
        Me.txtIDRelatorio = New Telerik.Reporting.TextBox()
        Me.txtMoradaEscola = New Telerik.Reporting.TextBox()
        Me.txtEmailEscola = New Telerik.Reporting.TextBox()
        Me.txtTelfEscola = New Telerik.Reporting.TextBox()
        Me.ObjectDataSource1 = New Telerik.Reporting.ObjectDataSource()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.panelTotais = New Telerik.Reporting.Panel()
        Me.txtFooterTotalLabel = New Telerik.Reporting.TextBox()
        Me.txtFooterTotalKM = New Telerik.Reporting.TextBox()
        Me.txtFooterTotalValorTotal = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.5R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PrintOnEveryPage = True
        Me.groupFooterSection.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.groupFooterSection.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtHeaderNome, Me.txtHeaderDatas, Me.txtHeaderLocalSaidaDestino, Me.txtHeaderNumeroKM, Me.txtHeaderTipoTransporte, Me.txtHeaderValorKM, Me.txtHeaderValorTotal, Me.txtHeaderAnexos})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'txtHeaderNome
        '
        Me.txtHeaderNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderNome.Name = "txtHeaderNome"
        Me.txtHeaderNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderNome.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderNome.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderNome.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderNome.Style.Font.Bold = True
        Me.txtHeaderNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderNome.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderNome.Value = "NOME"
        '
        'txtHeaderDatas
        '
        Me.txtHeaderDatas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderDatas.Name = "txtHeaderDatas"
        Me.txtHeaderDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderDatas.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderDatas.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderDatas.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderDatas.Style.Font.Bold = True
        Me.txtHeaderDatas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderDatas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderDatas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderDatas.Value = "DATA(S)"
        '
        'txtHeaderLocalSaidaDestino
        '
        Me.txtHeaderLocalSaidaDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderLocalSaidaDestino.Name = "txtHeaderLocalSaidaDestino"
        Me.txtHeaderLocalSaidaDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderLocalSaidaDestino.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderLocalSaidaDestino.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderLocalSaidaDestino.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderLocalSaidaDestino.Style.Font.Bold = True
        Me.txtHeaderLocalSaidaDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHeaderLocalSaidaDestino.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderLocalSaidaDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderLocalSaidaDestino.Value = "LOCAL SAÍDA / DESTINO"
        '
        'txtHeaderNumeroKM
        '
        Me.txtHeaderNumeroKM.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.49980163574219R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderNumeroKM.Name = "txtHeaderNumeroKM"
        Me.txtHeaderNumeroKM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderNumeroKM.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderNumeroKM.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderNumeroKM.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderNumeroKM.Style.Font.Bold = True
        Me.txtHeaderNumeroKM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderNumeroKM.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderNumeroKM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderNumeroKM.Value = "Nº KM"
        '
        'txtHeaderTipoTransporte
        '
        Me.txtHeaderTipoTransporte.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.00019836425781R), Telerik.Reporting.Drawing.Unit.Cm(0.0001004460646072403R))
        Me.txtHeaderTipoTransporte.Name = "txtHeaderTipoTransporte"
        Me.txtHeaderTipoTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.499403238296509R), Telerik.Reporting.Drawing.Unit.Cm(0.7996993064880371R))
        Me.txtHeaderTipoTransporte.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderTipoTransporte.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderTipoTransporte.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderTipoTransporte.Style.Font.Bold = True
        Me.txtHeaderTipoTransporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHeaderTipoTransporte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderTipoTransporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderTipoTransporte.Value = "TIPO TRANSPORTE"
        '
        'txtHeaderValorKM
        '
        Me.txtHeaderValorKM.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderValorKM.Name = "txtHeaderValorKM"
        Me.txtHeaderValorKM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderValorKM.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderValorKM.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderValorKM.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderValorKM.Style.Font.Bold = True
        Me.txtHeaderValorKM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderValorKM.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderValorKM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderValorKM.Value = "VALOR KM"
        '
        'txtHeaderValorTotal
        '
        Me.txtHeaderValorTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.10000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderValorTotal.Name = "txtHeaderValorTotal"
        Me.txtHeaderValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderValorTotal.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderValorTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderValorTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderValorTotal.Style.Font.Bold = True
        Me.txtHeaderValorTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderValorTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderValorTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderValorTotal.Value = "VALOR TOTAL"
        '
        'txtHeaderAnexos
        '
        Me.txtHeaderAnexos.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderAnexos.Name = "txtHeaderAnexos"
        Me.txtHeaderAnexos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0.8000000119209289R))
        Me.txtHeaderAnexos.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderAnexos.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderAnexos.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderAnexos.Style.Font.Bold = True
        Me.txtHeaderAnexos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderAnexos.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderAnexos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderAnexos.Value = "ANEXOS"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.199999809265137R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(2R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.60000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.DimGray
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Name = "Tahoma"
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = "= Fields.NomeEscola"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Bindings.Add(New Telerik.Reporting.Binding("Value", "= Fields.ImgCabecalho"))
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.89999961853027R), Telerik.Reporting.Drawing.Unit.Cm(0.300000011920929R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.740000009536743R), Telerik.Reporting.Drawing.Unit.Cm(1.460000038146973R))
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtAnoMes})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.099999904632568R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.Gray
        '
        'txtTitulo
        '
        Me.txtTitulo.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Name = "Tahoma"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitulo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "MAPA DE TRANSPORTES"
        '
        'txtAnoMes
        '
        Me.txtAnoMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAnoMes.Name = "txtAnoMes"
        Me.txtAnoMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.199999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.699999988079071R))
        Me.txtAnoMes.Style.Font.Bold = True
        Me.txtAnoMes.Style.Font.Name = "Tahoma"
        Me.txtAnoMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoMes.Value = "= Fields.AnoMes"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LstDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.5)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.600000381469727R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.600000381469727R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.600000023841858R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.txtCellNome)
        Me.Table1.Body.SetCellContent(0, 1, Me.txtCellDatas)
        Me.Table1.Body.SetCellContent(0, 2, Me.txtCellLocalSaidaDestino)
        Me.Table1.Body.SetCellContent(0, 3, Me.txtCellNumeroKM)
        Me.Table1.Body.SetCellContent(0, 4, Me.txtCellTipoTransporte)
        Me.Table1.Body.SetCellContent(0, 5, Me.txtCellValorKM)
        Me.Table1.Body.SetCellContent(0, 6, Me.txtCellValorTotal)
        Me.Table1.Body.SetCellContent(0, 7, Me.txtCellAnexos)
        tableGroup111.Name = "tableGroup"
        tableGroup121.Name = "tableGroup1"
        tableGroup131.Name = "tableGroup2"
        tableGroup141.Name = "tableGroup3"
        tableGroup151.Name = "tableGroup4"
        tableGroup161.Name = "tableGroup5"
        tableGroup171.Name = "tableGroup6"
        tableGroup181.Name = "tableGroup7"
        Me.Table1.ColumnGroups.Add(tableGroup111)
        Me.Table1.ColumnGroups.Add(tableGroup121)
        Me.Table1.ColumnGroups.Add(tableGroup131)
        Me.Table1.ColumnGroups.Add(tableGroup141)
        Me.Table1.ColumnGroups.Add(tableGroup151)
        Me.Table1.ColumnGroups.Add(tableGroup161)
        Me.Table1.ColumnGroups.Add(tableGroup171)
        Me.Table1.ColumnGroups.Add(tableGroup181)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCellNome, Me.txtCellDatas, Me.txtCellLocalSaidaDestino, Me.txtCellNumeroKM, Me.txtCellTipoTransporte, Me.txtCellValorKM, Me.txtCellValorTotal, Me.txtCellAnexos})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        tableGroup11.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup11.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(tableGroup11)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtCellNome
        '
        Me.txtCellNome.Name = "txtCellNome"
        Me.txtCellNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellNome.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellNome.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellNome.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellNome.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellNome.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellNome.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellNome.TextWrap = True
        Me.txtCellNome.Value = "=Fields.Nome"
        '
        'txtCellDatas
        '
        Me.txtCellDatas.Name = "txtCellDatas"
        Me.txtCellDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellDatas.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellDatas.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellDatas.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellDatas.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellDatas.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellDatas.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellDatas.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellDatas.TextWrap = True
        Me.txtCellDatas.Value = "=Fields.Datas"
        '
        'txtCellLocalSaidaDestino
        '
        Me.txtCellLocalSaidaDestino.Name = "txtCellLocalSaidaDestino"
        Me.txtCellLocalSaidaDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellLocalSaidaDestino.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellLocalSaidaDestino.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellLocalSaidaDestino.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellLocalSaidaDestino.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellLocalSaidaDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellLocalSaidaDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellLocalSaidaDestino.TextWrap = True
        Me.txtCellLocalSaidaDestino.Value = "=Fields.LocalSaidaDestino"
        '
        'txtCellNumeroKM
        '
        Me.txtCellNumeroKM.Name = "txtCellNumeroKM"
        Me.txtCellNumeroKM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.5), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellNumeroKM.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellNumeroKM.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellNumeroKM.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellNumeroKM.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellNumeroKM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellNumeroKM.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellNumeroKM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellNumeroKM.TextWrap = True
        Me.txtCellNumeroKM.Value = "=Fields.TipoTransporte"
        '
        'txtCellTipoTransporte
        '
        Me.txtCellTipoTransporte.Name = "txtCellTipoTransporte"
        Me.txtCellTipoTransporte.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.99999988079071R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellTipoTransporte.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellTipoTransporte.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellTipoTransporte.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellTipoTransporte.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellTipoTransporte.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellTipoTransporte.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellTipoTransporte.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellTipoTransporte.TextWrap = True
        Me.txtCellTipoTransporte.Value = "=Format(""{0:0.0}"",Fields.NumeroKM)"
        '
        'txtCellValorKM
        '
        Me.txtCellValorKM.Name = "txtCellValorKM"
        Me.txtCellValorKM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellValorKM.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorKM.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorKM.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorKM.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorKM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellValorKM.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellValorKM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellValorKM.TextWrap = True
        Me.txtCellValorKM.Value = "=Format(""{0:0.00} €"",Fields.ValorKM)"
        '
        'txtCellValorTotal
        '
        Me.txtCellValorTotal.Name = "txtCellValorTotal"
        Me.txtCellValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellValorTotal.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorTotal.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorTotal.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorTotal.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorTotal.Style.Font.Bold = True
        Me.txtCellValorTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellValorTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellValorTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellValorTotal.TextWrap = True
        Me.txtCellValorTotal.Value = "=Format(""{0:0.00} €"",Fields.ValorTotal)"
        '
        'txtCellAnexos
        '
        Me.txtCellAnexos.Name = "txtCellAnexos"
        Me.txtCellAnexos.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtCellAnexos.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellAnexos.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellAnexos.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellAnexos.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellAnexos.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellAnexos.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellAnexos.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellAnexos.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellAnexos.TextWrap = True
        Me.txtCellAnexos.Value = "=Fields.Anexos"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtTelfEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtImpresso
        '
        Me.txtImpresso.Angle = 0R
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Name = "Tahoma"
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtImpresso.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtImpresso.Value = "= Fields.DataImpresso"
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Name = "Tahoma"
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Angle = 0R
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Name = "Tahoma"
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtMoradaEscola.Value = "= Fields.MoradaEscola"
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Angle = 0R
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.20000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Name = "Tahoma"
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmailEscola.Value = "Email: {Fields.EmailEscola}"
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Angle = 0R
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Name = "Tahoma"
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTelfEscola.Value = "Telf: {Fields.TelefoneEscola}"
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panelTotais})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'panelTotais
        '
        Me.panelTotais.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFooterTotalLabel, Me.txtFooterTotalKM, Me.txtFooterTotalValorTotal})
        Me.panelTotais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.panelTotais.Name = "panelTotais"
        Me.panelTotais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000076293945R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        '
        'txtFooterTotalLabel
        '
        Me.txtFooterTotalLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalLabel.Name = "txtFooterTotalLabel"
        Me.txtFooterTotalLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFooterTotalLabel.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalLabel.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalLabel.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalLabel.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalLabel.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalLabel.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalLabel.Style.Font.Bold = True
        Me.txtFooterTotalLabel.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFooterTotalLabel.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFooterTotalLabel.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFooterTotalLabel.TextWrap = False
        Me.txtFooterTotalLabel.Value = "TOTAL"
        '
        'txtFooterTotalKM
        '
        Me.txtFooterTotalKM.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalKM.Name = "txtFooterTotalKM"
        Me.txtFooterTotalKM.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFooterTotalKM.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalKM.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalKM.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalKM.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalKM.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalKM.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalKM.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalKM.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalKM.Style.Font.Bold = True
        Me.txtFooterTotalKM.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFooterTotalKM.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFooterTotalKM.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFooterTotalKM.TextWrap = False
        Me.txtFooterTotalKM.Value = "=Format(""{0:0.0}"",Fields.TotalKM)"
        '
        'txtFooterTotalValorTotal
        '
        Me.txtFooterTotalValorTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.10000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalValorTotal.Name = "txtFooterTotalValorTotal"
        Me.txtFooterTotalValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.599999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.6000000238418579R))
        Me.txtFooterTotalValorTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalValorTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalValorTotal.Style.Font.Bold = True
        Me.txtFooterTotalValorTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFooterTotalValorTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFooterTotalValorTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFooterTotalValorTotal.TextWrap = False
        Me.txtFooterTotalValorTotal.Value = "=Format(""{0:0.00} €"",Fields.TotalValorTotal)"
        '
        'MapaTransportes
        '
        Me.DataSource = Me.ObjectDataSource1
        group1.GroupFooter = Me.groupFooterSection
        group1.GroupHeader = Me.groupHeaderSection
        group1.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "MapaTransportes"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R), Telerik.Reporting.Drawing.Unit.Mm(10R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.70000076293945R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
