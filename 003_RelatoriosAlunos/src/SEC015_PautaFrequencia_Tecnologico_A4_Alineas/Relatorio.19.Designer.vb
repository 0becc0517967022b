Namespace Relatorios.Alunos.SEC015_PautaFrequencia_Tecnologico_A4_Alineas
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart23()
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim TableGroup345 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup346 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup343 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup344 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup347 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup348 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup349 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup350 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup351 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup352 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup341 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup342 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup353 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup354 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup355 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup356 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup357 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup358 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup339 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup340 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup359 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup360 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup361 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup362 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup363 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup364 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup337 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup338 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup365 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup366 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup367 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup368 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup369 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup370 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup335 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup336 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup371 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup372 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup373 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup374 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup375 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup376 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup333 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup334 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup377 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup378 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup379 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup380 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup381 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup382 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup331 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup332 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup383 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup384 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup385 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup386 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup387 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup388 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup389 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup390 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup391 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim TableGroup392 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox389
        '
        Me.TextBox389.Name = "TextBox389"
        Me.TextBox389.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox389.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox389.Style.BorderColor.Default = System.Drawing.Color.LightGray
        Me.TextBox389.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox389.Style.Color = System.Drawing.Color.Black
        Me.TextBox389.Style.Font.Name = "Arial"
        Me.TextBox389.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox389.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox389.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox389.Value = "= Fields.Al7"
        '
        'GroupHeaderSection3
        '
        Me.GroupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.GroupHeaderSection3.Name = "GroupHeaderSection3"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.7229166030883789R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.TextBox2, Me.pbLogoCentral, Me.txtNomeEscola, Me.pbLogoDireita, Me.TextBox8})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1781246662139893R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Value = " "
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.75R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.490208148956299R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3106167316436768R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox8.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox8.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox8.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox8.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox8.Value = " "
        '
        'FormattingRule1
        '
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("=Fields.ComSombreado", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule1.Style.Visible = False
        '
        'FormattingRule2
        '
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde14Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
        FormattingRule2.Style.Visible = False
        '
        'detail
        '
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1, FormattingRule2})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.1999998092651367R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table3})
        Me.detail.Name = "detail"
        '
        'Table3
        '
        Me.Table3.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.Notas")})
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000020265579224R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.522090435028076R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000078082084656R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000010132789612R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0000040531158447R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8587502241134644R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox227)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox228)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox229)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox231)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox232)
        Me.Table3.Body.SetCellContent(0, 46, Me.TextBox233)
        Me.Table3.Body.SetCellContent(0, 45, Me.TextBox235)
        Me.Table3.Body.SetCellContent(0, 44, Me.TextBox236)
        Me.Table3.Body.SetCellContent(0, 42, Me.TextBox237)
        Me.Table3.Body.SetCellContent(0, 41, Me.TextBox238)
        Me.Table3.Body.SetCellContent(0, 40, Me.TextBox240)
        Me.Table3.Body.SetCellContent(0, 39, Me.TextBox241)
        Me.Table3.Body.SetCellContent(0, 38, Me.TextBox243)
        Me.Table3.Body.SetCellContent(0, 36, Me.TextBox244)
        Me.Table3.Body.SetCellContent(0, 35, Me.TextBox245)
        Me.Table3.Body.SetCellContent(0, 34, Me.TextBox246)
        Me.Table3.Body.SetCellContent(0, 33, Me.TextBox247)
        Me.Table3.Body.SetCellContent(0, 32, Me.TextBox249)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox251)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox253)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox255)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox256)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox257)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox258)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox259)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox260)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox261)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox262)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox263)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox264)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox265)
        Me.Table3.Body.SetCellContent(0, 21, Me.TextBox266)
        Me.Table3.Body.SetCellContent(0, 22, Me.TextBox267)
        Me.Table3.Body.SetCellContent(0, 23, Me.TextBox268)
        Me.Table3.Body.SetCellContent(0, 24, Me.TextBox269)
        Me.Table3.Body.SetCellContent(0, 26, Me.TextBox270)
        Me.Table3.Body.SetCellContent(0, 27, Me.TextBox271)
        Me.Table3.Body.SetCellContent(0, 28, Me.TextBox272)
        Me.Table3.Body.SetCellContent(0, 29, Me.TextBox273)
        Me.Table3.Body.SetCellContent(0, 30, Me.TextBox274)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox275)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox276)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox277)
        Me.Table3.Body.SetCellContent(0, 25, Me.TextBox278)
        Me.Table3.Body.SetCellContent(0, 31, Me.TextBox279)
        Me.Table3.Body.SetCellContent(0, 37, Me.TextBox280)
        Me.Table3.Body.SetCellContent(0, 43, Me.TextBox281)
        TableGroup345.ReportItem = Me.TextBox282
        TableGroup346.ReportItem = Me.TextBox283
        TableGroup347.Name = "Group6"
        TableGroup347.ReportItem = Me.TextBox284
        TableGroup348.Name = "Group4"
        TableGroup348.ReportItem = Me.TextBox285
        TableGroup349.Name = "Group8"
        TableGroup349.ReportItem = Me.TextBox286
        TableGroup350.Name = "Group11"
        TableGroup350.ReportItem = Me.TextBox287
        TableGroup351.Name = "Group14"
        TableGroup351.ReportItem = Me.TextBox288
        TableGroup352.Name = "Group47"
        TableGroup352.ReportItem = Me.TextBox289
        TableGroup344.ChildGroups.Add(TableGroup347)
        TableGroup344.ChildGroups.Add(TableGroup348)
        TableGroup344.ChildGroups.Add(TableGroup349)
        TableGroup344.ChildGroups.Add(TableGroup350)
        TableGroup344.ChildGroups.Add(TableGroup351)
        TableGroup344.ChildGroups.Add(TableGroup352)
        TableGroup344.Name = "Group3"
        TableGroup344.ReportItem = Me.TextBox290
        TableGroup343.ChildGroups.Add(TableGroup344)
        TableGroup343.ReportItem = Me.TextBox291
        TableGroup353.Name = "Group5"
        TableGroup353.ReportItem = Me.TextBox292
        TableGroup354.Name = "Group10"
        TableGroup354.ReportItem = Me.TextBox293
        TableGroup355.Name = "Group15"
        TableGroup355.ReportItem = Me.TextBox294
        TableGroup356.Name = "Group18"
        TableGroup356.ReportItem = Me.TextBox295
        TableGroup357.Name = "Group21"
        TableGroup357.ReportItem = Me.TextBox296
        TableGroup358.Name = "Group48"
        TableGroup358.ReportItem = Me.TextBox297
        TableGroup342.ChildGroups.Add(TableGroup353)
        TableGroup342.ChildGroups.Add(TableGroup354)
        TableGroup342.ChildGroups.Add(TableGroup355)
        TableGroup342.ChildGroups.Add(TableGroup356)
        TableGroup342.ChildGroups.Add(TableGroup357)
        TableGroup342.ChildGroups.Add(TableGroup358)
        TableGroup342.Name = "Group2"
        TableGroup342.ReportItem = Me.TextBox298
        TableGroup341.ChildGroups.Add(TableGroup342)
        TableGroup341.Name = "Group1"
        TableGroup341.ReportItem = Me.TextBox299
        TableGroup359.Name = "Group12"
        TableGroup359.ReportItem = Me.TextBox300
        TableGroup360.Name = "Group17"
        TableGroup360.ReportItem = Me.TextBox301
        TableGroup361.Name = "Group22"
        TableGroup361.ReportItem = Me.TextBox302
        TableGroup362.Name = "Group25"
        TableGroup362.ReportItem = Me.TextBox303
        TableGroup363.Name = "Group28"
        TableGroup363.ReportItem = Me.TextBox304
        TableGroup364.Name = "Group51"
        TableGroup364.ReportItem = Me.TextBox305
        TableGroup340.ChildGroups.Add(TableGroup359)
        TableGroup340.ChildGroups.Add(TableGroup360)
        TableGroup340.ChildGroups.Add(TableGroup361)
        TableGroup340.ChildGroups.Add(TableGroup362)
        TableGroup340.ChildGroups.Add(TableGroup363)
        TableGroup340.ChildGroups.Add(TableGroup364)
        TableGroup340.Name = "Group9"
        TableGroup340.ReportItem = Me.TextBox306
        TableGroup339.ChildGroups.Add(TableGroup340)
        TableGroup339.Name = "Group7"
        TableGroup339.ReportItem = Me.TextBox307
        TableGroup365.Name = "Group19"
        TableGroup365.ReportItem = Me.TextBox308
        TableGroup366.Name = "Group24"
        TableGroup366.ReportItem = Me.TextBox309
        TableGroup367.Name = "Group29"
        TableGroup367.ReportItem = Me.TextBox310
        TableGroup368.Name = "Group32"
        TableGroup368.ReportItem = Me.TextBox311
        TableGroup369.Name = "Group35"
        TableGroup369.ReportItem = Me.TextBox312
        TableGroup370.Name = "Group52"
        TableGroup370.ReportItem = Me.TextBox313
        TableGroup338.ChildGroups.Add(TableGroup365)
        TableGroup338.ChildGroups.Add(TableGroup366)
        TableGroup338.ChildGroups.Add(TableGroup367)
        TableGroup338.ChildGroups.Add(TableGroup368)
        TableGroup338.ChildGroups.Add(TableGroup369)
        TableGroup338.ChildGroups.Add(TableGroup370)
        TableGroup338.Name = "Group16"
        TableGroup338.ReportItem = Me.TextBox314
        TableGroup337.ChildGroups.Add(TableGroup338)
        TableGroup337.Name = "Group13"
        TableGroup337.ReportItem = Me.TextBox315
        TableGroup371.Name = "Group26"
        TableGroup371.ReportItem = Me.TextBox316
        TableGroup372.Name = "Group31"
        TableGroup372.ReportItem = Me.TextBox317
        TableGroup373.Name = "Group36"
        TableGroup373.ReportItem = Me.TextBox318
        TableGroup374.Name = "Group39"
        TableGroup374.ReportItem = Me.TextBox319
        TableGroup375.Name = "Group42"
        TableGroup375.ReportItem = Me.TextBox320
        TableGroup376.Name = "Group54"
        TableGroup376.ReportItem = Me.TextBox321
        TableGroup336.ChildGroups.Add(TableGroup371)
        TableGroup336.ChildGroups.Add(TableGroup372)
        TableGroup336.ChildGroups.Add(TableGroup373)
        TableGroup336.ChildGroups.Add(TableGroup374)
        TableGroup336.ChildGroups.Add(TableGroup375)
        TableGroup336.ChildGroups.Add(TableGroup376)
        TableGroup336.Name = "Group23"
        TableGroup336.ReportItem = Me.TextBox322
        TableGroup335.ChildGroups.Add(TableGroup336)
        TableGroup335.Name = "Group20"
        TableGroup335.ReportItem = Me.TextBox323
        TableGroup377.Name = "Group33"
        TableGroup377.ReportItem = Me.TextBox324
        TableGroup378.Name = "Group38"
        TableGroup378.ReportItem = Me.TextBox325
        TableGroup379.Name = "Group43"
        TableGroup379.ReportItem = Me.TextBox326
        TableGroup380.Name = "Group46"
        TableGroup380.ReportItem = Me.TextBox327
        TableGroup381.Name = "Group49"
        TableGroup381.ReportItem = Me.TextBox328
        TableGroup382.Name = "Group57"
        TableGroup382.ReportItem = Me.TextBox329
        TableGroup334.ChildGroups.Add(TableGroup377)
        TableGroup334.ChildGroups.Add(TableGroup378)
        TableGroup334.ChildGroups.Add(TableGroup379)
        TableGroup334.ChildGroups.Add(TableGroup380)
        TableGroup334.ChildGroups.Add(TableGroup381)
        TableGroup334.ChildGroups.Add(TableGroup382)
        TableGroup334.Name = "Group30"
        TableGroup334.ReportItem = Me.TextBox330
        TableGroup333.ChildGroups.Add(TableGroup334)
        TableGroup333.Name = "Group27"
        TableGroup333.ReportItem = Me.TextBox331
        TableGroup383.Name = "Group40"
        TableGroup383.ReportItem = Me.TextBox332
        TableGroup384.Name = "Group45"
        TableGroup384.ReportItem = Me.TextBox333
        TableGroup385.Name = "Group50"
        TableGroup385.ReportItem = Me.TextBox334
        TableGroup386.Name = "Group53"
        TableGroup386.ReportItem = Me.TextBox335
        TableGroup387.Name = "Group56"
        TableGroup387.ReportItem = Me.TextBox336
        TableGroup388.Name = "Group59"
        TableGroup388.ReportItem = Me.TextBox337
        TableGroup332.ChildGroups.Add(TableGroup383)
        TableGroup332.ChildGroups.Add(TableGroup384)
        TableGroup332.ChildGroups.Add(TableGroup385)
        TableGroup332.ChildGroups.Add(TableGroup386)
        TableGroup332.ChildGroups.Add(TableGroup387)
        TableGroup332.ChildGroups.Add(TableGroup388)
        TableGroup332.Name = "Group37"
        TableGroup332.ReportItem = Me.TextBox338
        TableGroup331.ChildGroups.Add(TableGroup332)
        TableGroup331.Name = "Group34"
        TableGroup331.ReportItem = Me.TextBox339
        TableGroup389.Name = "Group55"
        TableGroup389.ReportItem = Me.TextBox340
        TableGroup390.Name = "Group58"
        TableGroup390.ReportItem = Me.TextBox341
        TableGroup391.Name = "Group61"
        TableGroup391.ReportItem = Me.TextBox342
        Me.Table3.ColumnGroups.Add(TableGroup345)
        Me.Table3.ColumnGroups.Add(TableGroup346)
        Me.Table3.ColumnGroups.Add(TableGroup343)
        Me.Table3.ColumnGroups.Add(TableGroup341)
        Me.Table3.ColumnGroups.Add(TableGroup339)
        Me.Table3.ColumnGroups.Add(TableGroup337)
        Me.Table3.ColumnGroups.Add(TableGroup335)
        Me.Table3.ColumnGroups.Add(TableGroup333)
        Me.Table3.ColumnGroups.Add(TableGroup331)
        Me.Table3.ColumnGroups.Add(TableGroup389)
        Me.Table3.ColumnGroups.Add(TableGroup390)
        Me.Table3.ColumnGroups.Add(TableGroup391)
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox227, Me.TextBox228, Me.TextBox229, Me.TextBox231, Me.TextBox232, Me.TextBox233, Me.TextBox235, Me.TextBox236, Me.TextBox237, Me.TextBox238, Me.TextBox240, Me.TextBox241, Me.TextBox243, Me.TextBox244, Me.TextBox245, Me.TextBox246, Me.TextBox247, Me.TextBox249, Me.TextBox251, Me.TextBox253, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox265, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271, Me.TextBox272, Me.TextBox273, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278, Me.TextBox279, Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox291, Me.TextBox290, Me.TextBox284, Me.TextBox285, Me.TextBox286, Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox299, Me.TextBox298, Me.TextBox292, Me.TextBox293, Me.TextBox294, Me.TextBox295, Me.TextBox296, Me.TextBox297, Me.TextBox307, Me.TextBox306, Me.TextBox300, Me.TextBox301, Me.TextBox302, Me.TextBox303, Me.TextBox304, Me.TextBox305, Me.TextBox315, Me.TextBox314, Me.TextBox308, Me.TextBox309, Me.TextBox310, Me.TextBox311, Me.TextBox312, Me.TextBox313, Me.TextBox323, Me.TextBox322, Me.TextBox316, Me.TextBox317, Me.TextBox318, Me.TextBox319, Me.TextBox320, Me.TextBox321, Me.TextBox331, Me.TextBox330, Me.TextBox324, Me.TextBox325, Me.TextBox326, Me.TextBox327, Me.TextBox328, Me.TextBox329, Me.TextBox339, Me.TextBox338, Me.TextBox332, Me.TextBox333, Me.TextBox334, Me.TextBox335, Me.TextBox336, Me.TextBox337, Me.TextBox340, Me.TextBox341, Me.TextBox342})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.19999989867210388R))
        Me.Table3.Name = "Table3"
        TableGroup392.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroup392.Name = "DetailGroup"
        Me.Table3.RowGroups.Add(TableGroup392)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.68083381652832R), Telerik.Reporting.Drawing.Unit.Cm(2R))
    End Sub
End Class
End Namespace
