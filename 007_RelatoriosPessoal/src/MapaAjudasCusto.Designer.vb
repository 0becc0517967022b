Partial Class MapaAjudasCusto

    ''' <summary>
    ''' Required method for telerik Reporting designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    Private Sub InitializeComponent()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim styleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtHeaderNome = New Telerik.Reporting.TextBox()
        Me.txtHeaderDatas = New Telerik.Reporting.TextBox()
        Me.txtHeaderLocalSaidaDestino = New Telerik.Reporting.TextBox()
        Me.txtHeaderTipoDeslocacao = New Telerik.Reporting.TextBox()
        Me.txtHeaderPercentagem = New Telerik.Reporting.TextBox()
        Me.txtHeaderValorDiario = New Telerik.Reporting.TextBox()
        Me.txtHeaderValorTotal = New Telerik.Reporting.TextBox()
        Me.txtHeaderEstado = New Telerik.Reporting.TextBox()
        Me.txtHeaderPagamento = New Telerik.Reporting.TextBox()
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
        Me.txtCellTipoDeslocacao = New Telerik.Reporting.TextBox()
        Me.txtCellPercentagem = New Telerik.Reporting.TextBox()
        Me.txtCellValorDiario = New Telerik.Reporting.TextBox()
        Me.txtCellValorTotal = New Telerik.Reporting.TextBox()
        Me.txtCellEstado = New Telerik.Reporting.TextBox()
        Me.txtCellPagamento = New Telerik.Reporting.TextBox()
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
        Me.txtFooterTotalValorDiario = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtHeaderNome, Me.txtHeaderDatas, Me.txtHeaderLocalSaidaDestino, Me.txtHeaderTipoDeslocacao, Me.txtHeaderPercentagem, Me.txtHeaderValorDiario, Me.txtHeaderValorTotal, Me.txtHeaderEstado, Me.txtHeaderPagamento})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.PrintOnEveryPage = True
        '
        'txtHeaderNome
        '
        Me.txtHeaderNome.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderNome.Name = "txtHeaderNome"
        Me.txtHeaderNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.4998006820678711R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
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
        Me.txtHeaderDatas.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderDatas.Name = "txtHeaderDatas"
        Me.txtHeaderDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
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
        Me.txtHeaderLocalSaidaDestino.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderLocalSaidaDestino.Name = "txtHeaderLocalSaidaDestino"
        Me.txtHeaderLocalSaidaDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderLocalSaidaDestino.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderLocalSaidaDestino.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderLocalSaidaDestino.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderLocalSaidaDestino.Style.Font.Bold = True
        Me.txtHeaderLocalSaidaDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHeaderLocalSaidaDestino.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderLocalSaidaDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderLocalSaidaDestino.Value = "LOCAL SAÍDA / DESTINO"
        '
        'txtHeaderTipoDeslocacao
        '
        Me.txtHeaderTipoDeslocacao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderTipoDeslocacao.Name = "txtHeaderTipoDeslocacao"
        Me.txtHeaderTipoDeslocacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderTipoDeslocacao.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderTipoDeslocacao.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderTipoDeslocacao.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderTipoDeslocacao.Style.Font.Bold = True
        Me.txtHeaderTipoDeslocacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHeaderTipoDeslocacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderTipoDeslocacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderTipoDeslocacao.Value = "TIPO DESLOCAÇÃO"
        '
        'txtHeaderPercentagem
        '
        Me.txtHeaderPercentagem.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(17.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderPercentagem.Name = "txtHeaderPercentagem"
        Me.txtHeaderPercentagem.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderPercentagem.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderPercentagem.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderPercentagem.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderPercentagem.Style.Font.Bold = True
        Me.txtHeaderPercentagem.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderPercentagem.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderPercentagem.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderPercentagem.Value = "%"
        '
        'txtHeaderValorDiario
        '
        Me.txtHeaderValorDiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderValorDiario.Name = "txtHeaderValorDiario"
        Me.txtHeaderValorDiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderValorDiario.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderValorDiario.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderValorDiario.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderValorDiario.Style.Font.Bold = True
        Me.txtHeaderValorDiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtHeaderValorDiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderValorDiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderValorDiario.Value = "VALOR DIÁRIO"
        '
        'txtHeaderValorTotal
        '
        Me.txtHeaderValorTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderValorTotal.Name = "txtHeaderValorTotal"
        Me.txtHeaderValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderValorTotal.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderValorTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderValorTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderValorTotal.Style.Font.Bold = True
        Me.txtHeaderValorTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderValorTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderValorTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderValorTotal.Value = "VALOR TOTAL"
        '
        'txtHeaderEstado
        '
        Me.txtHeaderEstado.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderEstado.Name = "txtHeaderEstado"
        Me.txtHeaderEstado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderEstado.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderEstado.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderEstado.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderEstado.Style.Font.Bold = True
        Me.txtHeaderEstado.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderEstado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderEstado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderEstado.Value = "ESTADO"
        '
        'txtHeaderPagamento
        '
        Me.txtHeaderPagamento.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtHeaderPagamento.Name = "txtHeaderPagamento"
        Me.txtHeaderPagamento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R))
        Me.txtHeaderPagamento.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtHeaderPagamento.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtHeaderPagamento.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtHeaderPagamento.Style.Font.Bold = True
        Me.txtHeaderPagamento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtHeaderPagamento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtHeaderPagamento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtHeaderPagamento.Value = "PAGAMENTO"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.1999998092651367R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R))
        Me.Panel1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.Panel1.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(2.0R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.600000381469727R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.899999618530273R), Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtTitulo, Me.txtAnoMes})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0999999046325684R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.Panel2.Style.BackgroundColor = System.Drawing.Color.Gray
        '
        'txtTitulo
        '
        Me.txtTitulo.Docking = Telerik.Reporting.DockingStyle.Right
        Me.txtTitulo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(20.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTitulo.Name = "txtTitulo"
        Me.txtTitulo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.0R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.txtTitulo.Style.Font.Bold = True
        Me.txtTitulo.Style.Font.Name = "Tahoma"
        Me.txtTitulo.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitulo.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTitulo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTitulo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitulo.Value = "MAPA DE AJUDAS DE CUSTO"
        '
        'txtAnoMes
        '
        Me.txtAnoMes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtAnoMes.Name = "txtAnoMes"
        Me.txtAnoMes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1999998092651367R), Telerik.Reporting.Drawing.Unit.Cm(0.69999998807907104R))
        Me.txtAnoMes.Style.Font.Bold = True
        Me.txtAnoMes.Style.Font.Name = "Tahoma"
        Me.txtAnoMes.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoMes.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoMes.Value = "= Fields.AnoMes"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.detail.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.LstDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(7.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.9999995231628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.5R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.5000002384185791R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.txtCellNome)
        Me.Table1.Body.SetCellContent(0, 1, Me.txtCellDatas)
        Me.Table1.Body.SetCellContent(0, 2, Me.txtCellLocalSaidaDestino)
        Me.Table1.Body.SetCellContent(0, 3, Me.txtCellTipoDeslocacao)
        Me.Table1.Body.SetCellContent(0, 4, Me.txtCellPercentagem)
        Me.Table1.Body.SetCellContent(0, 5, Me.txtCellValorDiario)
        Me.Table1.Body.SetCellContent(0, 6, Me.txtCellValorTotal)
        Me.Table1.Body.SetCellContent(0, 7, Me.txtCellEstado)
        Me.Table1.Body.SetCellContent(0, 8, Me.txtCellPagamento)
        tableGroup.Name = "tableGroup"
        tableGroup2.Name = "tableGroup2"
        tableGroup3.Name = "tableGroup3"
        tableGroup4.Name = "tableGroup4"
        tableGroup5.Name = "tableGroup5"
        tableGroup6.Name = "tableGroup6"
        tableGroup7.Name = "tableGroup7"
        tableGroup8.Name = "tableGroup8"
        tableGroup9.Name = "tableGroup9"
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(tableGroup3)
        Me.Table1.ColumnGroups.Add(tableGroup4)
        Me.Table1.ColumnGroups.Add(tableGroup5)
        Me.Table1.ColumnGroups.Add(tableGroup6)
        Me.Table1.ColumnGroups.Add(tableGroup7)
        Me.Table1.ColumnGroups.Add(tableGroup8)
        Me.Table1.ColumnGroups.Add(tableGroup9)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCellNome, Me.txtCellDatas, Me.txtCellLocalSaidaDestino, Me.txtCellTipoDeslocacao, Me.txtCellPercentagem, Me.txtCellValorDiario, Me.txtCellValorTotal, Me.txtCellEstado, Me.txtCellPagamento})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.Table1.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtCellNome
        '
        Me.txtCellNome.Name = "txtCellNome"
        Me.txtCellNome.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.5R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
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
        Me.txtCellDatas.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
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
        Me.txtCellLocalSaidaDestino.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.5R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellLocalSaidaDestino.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellLocalSaidaDestino.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellLocalSaidaDestino.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellLocalSaidaDestino.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellLocalSaidaDestino.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellLocalSaidaDestino.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellLocalSaidaDestino.TextWrap = True
        Me.txtCellLocalSaidaDestino.Value = "=Fields.LocalSaidaDestino"
        '
        'txtCellTipoDeslocacao
        '
        Me.txtCellTipoDeslocacao.Name = "txtCellTipoDeslocacao"
        Me.txtCellTipoDeslocacao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellTipoDeslocacao.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellTipoDeslocacao.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellTipoDeslocacao.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellTipoDeslocacao.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellTipoDeslocacao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellTipoDeslocacao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellTipoDeslocacao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellTipoDeslocacao.TextWrap = True
        Me.txtCellTipoDeslocacao.Value = "=Fields.TipoDeslocacao"
        '
        'txtCellPercentagem
        '
        Me.txtCellPercentagem.Name = "txtCellPercentagem"
        Me.txtCellPercentagem.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellPercentagem.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellPercentagem.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellPercentagem.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellPercentagem.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellPercentagem.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellPercentagem.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellPercentagem.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellPercentagem.TextWrap = True
        Me.txtCellPercentagem.Value = "=Fields.Percentagem"
        '
        'txtCellValorDiario
        '
        Me.txtCellValorDiario.Name = "txtCellValorDiario"
        Me.txtCellValorDiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellValorDiario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorDiario.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellValorDiario.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorDiario.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellValorDiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellValorDiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellValorDiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellValorDiario.TextWrap = True
        Me.txtCellValorDiario.Value = "=Format(""{0:0.00} €"",Fields.ValorDiario)"
        '
        'txtCellValorTotal
        '
        Me.txtCellValorTotal.Name = "txtCellValorTotal"
        Me.txtCellValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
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
        'txtCellEstado
        '
        Me.txtCellEstado.Name = "txtCellEstado"
        Me.txtCellEstado.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellEstado.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellEstado.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellEstado.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellEstado.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellEstado.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellEstado.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellEstado.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellEstado.TextWrap = True
        Me.txtCellEstado.Value = "=Fields.Estado"
        '
        'txtCellPagamento
        '
        Me.txtCellPagamento.Name = "txtCellPagamento"
        Me.txtCellPagamento.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtCellPagamento.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellPagamento.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellPagamento.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCellPagamento.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellPagamento.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellPagamento.Style.BorderWidth.Right = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtCellPagamento.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.txtCellPagamento.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCellPagamento.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCellPagamento.TextWrap = True
        Me.txtCellPagamento.Value = "=Fields.Pagamento"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.89999997615814209R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtImpresso, Me.txtIDRelatorio, Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtTelfEscola})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'txtImpresso
        '
        Me.txtImpresso.Angle = 0.0R
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.4000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Name = "Tahoma"
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtIDRelatorio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtIDRelatorio.Value = "= Fields.IDRelatorio"
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Angle = 0.0R
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        Me.txtEmailEscola.Angle = 0.0R
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        Me.txtTelfEscola.Angle = 0.0R
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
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
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.panelTotais})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'panelTotais
        '
        Me.panelTotais.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtFooterTotalLabel, Me.txtFooterTotalValorDiario, Me.txtFooterTotalValorTotal})
        Me.panelTotais.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.panelTotais.Name = "panelTotais"
        Me.panelTotais.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        '
        'txtFooterTotalLabel
        '
        Me.txtFooterTotalLabel.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalLabel.Name = "txtFooterTotalLabel"
        Me.txtFooterTotalLabel.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.5R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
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
        'txtFooterTotalValorDiario
        '
        Me.txtFooterTotalValorDiario.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(19.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalValorDiario.Name = "txtFooterTotalValorDiario"
        Me.txtFooterTotalValorDiario.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtFooterTotalValorDiario.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalValorDiario.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalValorDiario.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalValorDiario.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalValorDiario.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalValorDiario.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalValorDiario.Style.Font.Bold = True
        Me.txtFooterTotalValorDiario.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFooterTotalValorDiario.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFooterTotalValorDiario.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFooterTotalValorDiario.TextWrap = False
        Me.txtFooterTotalValorDiario.Value = "=Format(""{0:0.00} €"",Fields.TotalValorDiario)"
        '
        'txtFooterTotalValorTotal
        '
        Me.txtFooterTotalValorTotal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(21.5R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.txtFooterTotalValorTotal.Name = "txtFooterTotalValorTotal"
        Me.txtFooterTotalValorTotal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.txtFooterTotalValorTotal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtFooterTotalValorTotal.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtFooterTotalValorTotal.Style.Font.Bold = True
        Me.txtFooterTotalValorTotal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtFooterTotalValorTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFooterTotalValorTotal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtFooterTotalValorTotal.TextWrap = False
        Me.txtFooterTotalValorTotal.Value = "=Format(""{0:0.00} €"",Fields.TotalValorTotal)"
        '
        'MapaAjudasCusto
        '
        Me.DataSource = Me.ObjectDataSource1
        group.GroupFooter = Me.groupFooterSection
        group.GroupHeader = Me.groupHeaderSection
        group.Name = "group"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {group})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportFooterSection1})
        Me.Name = "MapaAjudasCusto"
        Me.PageSettings.Landscape = True
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        styleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        styleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        styleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {styleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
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
    Friend WithEvents txtHeaderTipoDeslocacao As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderPercentagem As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderValorDiario As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderValorTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderEstado As Telerik.Reporting.TextBox
    Friend WithEvents txtHeaderPagamento As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents txtCellNome As Telerik.Reporting.TextBox
    Friend WithEvents txtCellDatas As Telerik.Reporting.TextBox
    Friend WithEvents txtCellLocalSaidaDestino As Telerik.Reporting.TextBox
    Friend WithEvents txtCellTipoDeslocacao As Telerik.Reporting.TextBox
    Friend WithEvents txtCellPercentagem As Telerik.Reporting.TextBox
    Friend WithEvents txtCellValorDiario As Telerik.Reporting.TextBox
    Friend WithEvents txtCellValorTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtCellEstado As Telerik.Reporting.TextBox
    Friend WithEvents txtCellPagamento As Telerik.Reporting.TextBox
    Friend WithEvents txtImpresso As Telerik.Reporting.TextBox
    Friend WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Friend WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents panelTotais As Telerik.Reporting.Panel
    Friend WithEvents txtFooterTotalLabel As Telerik.Reporting.TextBox
    Friend WithEvents txtFooterTotalValorDiario As Telerik.Reporting.TextBox
    Friend WithEvents txtFooterTotalValorTotal As Telerik.Reporting.TextBox
End Class
