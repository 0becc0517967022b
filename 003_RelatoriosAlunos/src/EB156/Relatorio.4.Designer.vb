Namespace Relatorios.Alunos.EB156
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group4 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim group7 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule8 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        '
        'TextBox73
        '
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.Color = System.Drawing.Color.Black
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.Value = "= Fields.AvaliacaoParametro"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(-0.00000026809672704075642R))
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.059593200683594R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox74.Style.Color = System.Drawing.Color.Black
        Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox74.Value = "= Fields.Parametro"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.600001931190491R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMoradaEscola, Me.txtEmailEscola, Me.txtFaxEscola, Me.txtImpresso, Me.txtTelfEscola, Me.txtIDRelatorio})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Black
        Me.pageFooterSection1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtMoradaEscola
        '
        Me.txtMoradaEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtMoradaEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.9952082633972168R), Telerik.Reporting.Drawing.Unit.Cm(0.099999472498893738R))
        Me.txtMoradaEscola.Name = "txtMoradaEscola"
        Me.txtMoradaEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtMoradaEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtMoradaEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMoradaEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtMoradaEscola.Value = ""
        '
        'txtEmailEscola
        '
        Me.txtEmailEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtEmailEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(1.0789601802825928R))
        Me.txtEmailEscola.Name = "txtEmailEscola"
        Me.txtEmailEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4950265884399414R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmailEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtEmailEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtEmailEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtEmailEscola.Value = ""
        '
        'txtFaxEscola
        '
        Me.txtFaxEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtFaxEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.4985418319702148R), Telerik.Reporting.Drawing.Unit.Cm(0.60270947217941284R))
        Me.txtFaxEscola.Name = "txtFaxEscola"
        Me.txtFaxEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.5R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtFaxEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtFaxEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtFaxEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtFaxEscola.Value = ""
        '
        'txtImpresso
        '
        Me.txtImpresso.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtImpresso.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.0789601802825928R))
        Me.txtImpresso.Name = "txtImpresso"
        Me.txtImpresso.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(9.4983425140380859R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtImpresso.Style.Color = System.Drawing.Color.Gray
        Me.txtImpresso.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtImpresso.Value = ""
        '
        'txtTelfEscola
        '
        Me.txtTelfEscola.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtTelfEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.001874923706055R), Telerik.Reporting.Drawing.Unit.Cm(0.099999472498893738R))
        Me.txtTelfEscola.Name = "txtTelfEscola"
        Me.txtTelfEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9966831207275391R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtTelfEscola.Style.Color = System.Drawing.Color.Gray
        Me.txtTelfEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtTelfEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTelfEscola.Value = ""
        '
        'txtIDRelatorio
        '
        Me.txtIDRelatorio.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.txtIDRelatorio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.099999472498893738R))
        Me.txtIDRelatorio.Name = "txtIDRelatorio"
        Me.txtIDRelatorio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9950079917907715R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.txtIDRelatorio.Style.Color = System.Drawing.Color.Gray
        Me.txtIDRelatorio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtIDRelatorio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtIDRelatorio.Value = ""
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.7999999523162842R)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox7, Me.txtAnoLetivo, Me.txtAnoTurma})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.980415344238281R), Telerik.Reporting.Drawing.Unit.Cm(0.6000009179115295R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Bold = True
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox7.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "FICHA DE INFORMAÇÃO"
        '
        'txtAnoLetivo
        '
        Me.txtAnoLetivo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R), Telerik.Reporting.Drawing.Unit.Cm(0.99999964237213135R))
        Me.txtAnoLetivo.Name = "txtAnoLetivo"
        Me.txtAnoLetivo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.6998999118804932R), Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R))
        Me.txtAnoLetivo.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivo.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivo.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLetivo.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivo.Value = ""
        '
        'txtAnoTurma
        '
        Me.txtAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.900000572204589R), Telerik.Reporting.Drawing.Unit.Cm(0.99999964237213135R))
        Me.txtAnoTurma.Name = "txtAnoTurma"
        Me.txtAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.0781240463256836R), Telerik.Reporting.Drawing.Unit.Cm(0.59999972581863403R))
        Me.txtAnoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoTurma.Style.Font.Bold = True
        Me.txtAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoTurma.TextWrap = False
        Me.txtAnoTurma.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.DataSource = GetType(Formula)
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(11.85998821258545R)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel1, Me.Panel2, Me.Panel3, Me.PanelAvaliacaoGlobal, Me.txtTransita, Me.Panel5})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'Panel1
        '
        Me.Panel1.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtMedidasApoio, Me.TextBox75})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6000007390975952R))
        '
        'txtMedidasApoio
        '
        Me.txtMedidasApoio.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0006976317963562906R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.txtMedidasApoio.Name = "txtMedidasApoio"
        Me.txtMedidasApoio.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.999698638916016R), Telerik.Reporting.Drawing.Unit.Cm(0.64001059532165527R))
        Me.txtMedidasApoio.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtMedidasApoio.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtMedidasApoio.Style.Color = System.Drawing.Color.Black
        Me.txtMedidasApoio.Style.Font.Bold = False
        Me.txtMedidasApoio.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtMedidasApoio.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtMedidasApoio.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtMedidasApoio.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMedidasApoio.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtMedidasApoio.Value = ""
        '
        'TextBox75
        '
        Me.TextBox75.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0006976317963562906R), Telerik.Reporting.Drawing.Unit.Cm(0.34437495470046997R))
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9792749881744385R), Telerik.Reporting.Drawing.Unit.Cm(0.49979948997497559R))
        Me.TextBox75.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox75.Style.Color = System.Drawing.Color.Navy
        Me.TextBox75.Style.Font.Bold = True
        Me.TextBox75.Style.Font.Italic = True
        Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox75.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox75.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox75.Value = "MEDIDAS DE APOIO"
        '
        'Panel2
        '
        Me.Panel2.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.txtApreciacaoGlobal})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.600000739097595R))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000002145767212R))
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.2999994456768036R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9792749881744385R), Telerik.Reporting.Drawing.Unit.Cm(0.49980029463768005R))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Italic = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "APRECIAÇÃO GLOBAL"
        '
        'txtApreciacaoGlobal
        '
        Me.txtApreciacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.89311242103576660R))
        Me.txtApreciacaoGlobal.Name = "txtApreciacaoGlobal"
        Me.txtApreciacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.63999998569488525R))
        Me.txtApreciacaoGlobal.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtApreciacaoGlobal.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtApreciacaoGlobal.Style.Color = System.Drawing.Color.Black
        Me.txtApreciacaoGlobal.Style.Font.Bold = False
        Me.txtApreciacaoGlobal.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(5.0R)
        Me.txtApreciacaoGlobal.Style.Padding.Top = Telerik.Reporting.Drawing.Unit.Cm(0.10000000149011612R)
        Me.txtApreciacaoGlobal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtApreciacaoGlobal.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        Me.txtApreciacaoGlobal.Value = ""
        '
        'Panel3
        '
        Me.Panel3.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1, Me.txtObservacoes})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.5000009536743164R))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.6999995708465576R))
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5824036598205566R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Gray
        Me.TextBox1.Style.Font.Italic = False
        Me.TextBox1.Style.Font.Name = "Microsoft Sans Serif"
        Me.TextBox1.Value = "Observações:"
        '
        'txtObservacoes
        '
        Me.txtObservacoes.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.40020003914833069R))
        Me.txtObservacoes.Name = "txtObservacoes"
        Me.txtObservacoes.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.978122711181641R), Telerik.Reporting.Drawing.Unit.Cm(1.2996994256973267R))
        Me.txtObservacoes.Value = ""
        '
        'PanelAvaliacaoGlobal
        '
        Me.PanelAvaliacaoGlobal.Docking = Telerik.Reporting.DockingStyle.Top
        Me.PanelAvaliacaoGlobal.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.TextBox38})
        Me.PanelAvaliacaoGlobal.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(5.2000007629394531R))
        Me.PanelAvaliacaoGlobal.Name = "PanelAvaliacaoGlobal"
        Me.PanelAvaliacaoGlobal.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(1.4597865343093872R))
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.2279167175292969R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(12.064993858337402R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.7041664123535156R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4233332872390747R)))
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox41)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox4, 1, 2)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox3
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox5
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox39
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox41, Me.TextBox4, Me.TextBox3, Me.TextBox5, Me.TextBox39})
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.18270421028137207R))
        Me.Table1.Name = "Table1"
        detailTableGroup.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup.Name = "detailTableGroup"
        Me.Table1.RowGroups.Add(detailTableGroup)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.99707794189453R), Telerik.Reporting.Drawing.Unit.Cm(0.98777770996093750R))
        '
        'TextBox41
        '
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7041664123535156R), Telerik.Reporting.Drawing.Unit.Cm(0.42333331704139709R))
        Me.TextBox41.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox41.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox41.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox41.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox41.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox41.Style.Visible = True
        Me.TextBox41.Value = "=Fields.Nota"
        '
        'TextBox4
        '
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(15.292910575866699R), Telerik.Reporting.Drawing.Unit.Cm(0.42333331704139709R))
        Me.TextBox4.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox4.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox4.Style.Visible = True
        Me.TextBox4.Value = "=Fields.Parametro"
        '
        'TextBox38
        '
        Me.TextBox38.Docking = Telerik.Reporting.DockingStyle.Bottom
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.1706806421279907R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.28910595178604126R))
        Me.TextBox38.Value = " "
        '
        'txtTransita
        '
        Me.txtTransita.CanGrow = False
        Me.txtTransita.Docking = Telerik.Reporting.DockingStyle.Top
        Me.txtTransita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(6.659787178039551R))
        Me.txtTransita.Name = "txtTransita"
        Me.txtTransita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60020023584365845R))
        Me.txtTransita.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtTransita.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtTransita.Style.Color = System.Drawing.Color.Black
        Me.txtTransita.Style.Font.Bold = False
        Me.txtTransita.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTransita.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTransita.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTransita.Value = ""
        '
        'Panel5
        '
        Me.Panel5.Docking = Telerik.Reporting.DockingStyle.Top
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtDiretoraTurma, Me.TextBox86, Me.TextBox85, Me.Shape4, Me.Shape3, Me.TextBox84, Me.TextBox83})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(7.2599873542785645R))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(3.9000008106231689R))
        '
        'txtDiretoraTurma
        '
        Me.txtDiretoraTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2458329200744629R), Telerik.Reporting.Drawing.Unit.Cm(2.0458343029022217R))
        Me.txtDiretoraTurma.Name = "txtDiretoraTurma"
        Me.txtDiretoraTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.39999905228614807R))
        Me.txtDiretoraTurma.Style.Color = System.Drawing.Color.Black
        Me.txtDiretoraTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtDiretoraTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDiretoraTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDiretoraTurma.Value = ""
        '
        'TextBox86
        '
        Me.TextBox86.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.939791679382324R), Telerik.Reporting.Drawing.Unit.Cm(2.8395843505859375R))
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9999985694885254R), Telerik.Reporting.Drawing.Unit.Cm(0.40000066161155701R))
        Me.TextBox86.Style.Color = System.Drawing.Color.Black
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.Value = "Data: ___/___/___"
        '
        'TextBox85
        '
        Me.TextBox85.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2458329200744629R), Telerik.Reporting.Drawing.Unit.Cm(2.8395843505859375R))
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.40000066161155701R))
        Me.TextBox85.Style.Color = System.Drawing.Color.Black
        Me.TextBox85.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox85.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox85.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox85.Value = "Data: ___/___/___"
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.939791679382324R), Telerik.Reporting.Drawing.Unit.Cm(1.834167718887329R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.9999995231628418R), Telerik.Reporting.Drawing.Unit.Cm(0.19999913871288300R))
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2458329200744629R), Telerik.Reporting.Drawing.Unit.Cm(1.834167718887329R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999913871288300R))
        '
        'TextBox84
        '
        Me.TextBox84.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.939791679382324R), Telerik.Reporting.Drawing.Unit.Cm(0.45833441615104675R))
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox84.Style.Color = System.Drawing.Color.Black
        Me.TextBox84.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox84.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.Value = "O Encarregado de Educação,"
        '
        'TextBox83
        '
        Me.TextBox83.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.2458329200744629R), Telerik.Reporting.Drawing.Unit.Cm(0.45833441615104675R))
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.0R), Telerik.Reporting.Drawing.Unit.Cm(0.60000002384185791R))
        Me.TextBox83.Style.Color = System.Drawing.Color.Black
        Me.TextBox83.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox83.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox83.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox83.Value = "O(A) Diretor(a) de Turma,"
        '
        'DataSource
        '
        Me.DataSource = Me.ObjectDataSource1
        'Group1
        '
        Group1.GroupFooter = Me.GroupFooterSection1
        Group1.GroupHeader = Me.GroupHeaderSection1
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.NomeAluno"))
        Group1.Name = "Group1"
        'Group2
        '
        Group2.GroupFooter = Me.GroupFooterSection2
        Group2.GroupHeader = Me.GroupHeaderSection2
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Disciplina"))
        Group2.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
        Group2.Name = "Group2"
        'Group4
        '
        Group4.GroupFooter = Me.groupFooterSection
        Group4.GroupHeader = Me.groupHeaderSection
        Group4.Name = "Group4"
        'group7
        '
        group7.GroupFooter = Me.GroupFooterSection3
        group7.GroupHeader = Me.GroupHeaderSection3
        group7.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.Dominio"))
        group7.Name = "Group3"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group4, group7})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.GroupHeaderSection1, Me.GroupFooterSection1, Me.GroupHeaderSection2, Me.GroupFooterSection2, Me.groupHeaderSection, Me.groupFooterSection, Me.GroupHeaderSection3, Me.GroupFooterSection3, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.Name = "RelatorioEB156"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R), Telerik.Reporting.Drawing.Unit.Mm(10.0R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Style.BackgroundColor = System.Drawing.Color.White
        StyleRule8.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule8.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule8.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule8})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
End Namespace
