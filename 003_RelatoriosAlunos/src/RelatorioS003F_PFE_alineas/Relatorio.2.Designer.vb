Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim tableGroup As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group55 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group56 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group57 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group58 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group61 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group64 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group67 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group73 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group76 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group77 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group78 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group79 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group82 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group85 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group88 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group94 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group97 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group98 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group101 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        '
        'TextBox204
        '
        Me.TextBox204.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox204.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox204.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox204.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox204.Style.Color = System.Drawing.Color.Navy
        Me.TextBox204.Style.Font.Name = "Arial"
        Me.TextBox204.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox204.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox204.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox204.Value = "= Fields.Disc9"
        '
        'TextBox213
        '
        Me.TextBox213.Name = "TextBox213"
        Me.TextBox213.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8901128768920898R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox213.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox213.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox213.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox213.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox213.Style.Color = System.Drawing.Color.Navy
        Me.TextBox213.Style.Font.Name = "Arial"
        Me.TextBox213.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox213.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox213.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox213.Value = "= Fields.TipoFormacao9"
        '
        'TextBox228
        '
        Me.TextBox228.Name = "TextBox228"
        Me.TextBox228.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725196063518524R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox228.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox228.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox228.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox228.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox228.Style.Color = System.Drawing.Color.Navy
        Me.TextBox228.Style.Font.Name = "Arial"
        Me.TextBox228.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox228.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox228.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox228.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox228.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox228.Value = "CF"
        '
        'TextBox229
        '
        Me.TextBox229.Name = "TextBox229"
        Me.TextBox229.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725111424922943R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox229.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox229.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox229.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox229.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox229.Style.Color = System.Drawing.Color.Navy
        Me.TextBox229.Style.Font.Name = "Arial"
        Me.TextBox229.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox229.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox229.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox229.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox229.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox229.Value = "CIF"
        '
        'TextBox230
        '
        Me.TextBox230.Name = "TextBox230"
        Me.TextBox230.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4725000262260437R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox230.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox230.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox230.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox230.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox230.Style.Color = System.Drawing.Color.Navy
        Me.TextBox230.Style.Font.Name = "Arial"
        Me.TextBox230.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox230.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox230.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox230.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox230.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox230.Value = "AV"
        '
        'TextBox225
        '
        Me.TextBox225.Name = "TextBox225"
        Me.TextBox225.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4724940061569214R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox225.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox225.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox225.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox225.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox225.Style.Color = System.Drawing.Color.Navy
        Me.TextBox225.Style.Font.Name = "Arial"
        Me.TextBox225.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox225.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox225.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox225.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox225.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox225.Value = "AL"
        '
        'TextBox222
        '
        Me.TextBox222.Name = "TextBox222"
        Me.TextBox222.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.889976143836975R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox222.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox222.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox222.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox222.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox222.Style.Color = System.Drawing.Color.Navy
        Me.TextBox222.Style.Font.Name = "Arial"
        Me.TextBox222.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox222.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox222.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox222.Value = "= Fields.Disc10"
        '
        'TextBox218
        '
        Me.TextBox218.Name = "TextBox218"
        Me.TextBox218.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.889976143836975R), Telerik.Reporting.Drawing.Unit.Cm(0.2999999523162842R))
        Me.TextBox218.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox218.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox218.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox218.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox218.Style.Color = System.Drawing.Color.Navy
        Me.TextBox218.Style.Font.Name = "Arial"
        Me.TextBox218.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox218.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox218.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox218.Value = "= Fields.TipoFormacao10"
        '
        'TextBox235
        '
        Me.TextBox235.Name = "TextBox235"
        Me.TextBox235.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1014482975006104R), Telerik.Reporting.Drawing.Unit.Cm(0.8999998569488525R))
        Me.TextBox235.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox235.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox235.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox235.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox235.Style.Color = System.Drawing.Color.Navy
        Me.TextBox235.Style.Font.Name = "Arial"
        Me.TextBox235.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox235.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox235.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox235.Value = "Averbamentos"
        '
        'TextBox236
        '
        Me.TextBox236.Name = "TextBox236"
        Me.TextBox236.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.9406470656394958R), Telerik.Reporting.Drawing.Unit.Cm(0.8999998569488525R))
        Me.TextBox236.Style.BackgroundColor = System.Drawing.Color.LightGray
        Me.TextBox236.Style.BorderColor.Default = System.Drawing.Color.White
        Me.TextBox236.Style.BorderColor.Right = System.Drawing.Color.LightGray
        Me.TextBox236.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox236.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox236.Style.Color = System.Drawing.Color.Navy
        Me.TextBox236.Style.Font.Name = "Arial"
        Me.TextBox236.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox236.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox236.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox236.Value = "Nº Proc."
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.TextBox2, Me.pbLogoEsquerda, Me.pbLogoDireita, Me.TextBox4})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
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
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox2
        '
        Me.TextBox2.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox2.CanGrow = False
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.1781246662139893R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox2.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox2.Style.BorderColor.Top = System.Drawing.Color.Navy
        Me.TextBox2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox2.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox2.Value = " "
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.0R), Telerik.Reporting.Drawing.Unit.Cm(0.4000002145767212R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.7997997999191284R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'TextBox4
        '
        Me.TextBox4.Anchoring = Telerik.Reporting.AnchoringStyles.Top
        Me.TextBox4.CanGrow = False
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.3106167316436768R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.TextBox4.Style.BorderColor.Bottom = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderColor.Top = System.Drawing.Color.Gray
        Me.TextBox4.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox4.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox4.Value = " "
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(2.6000006198883057R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table3})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.ListaDados"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(10.807454109191895R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(46.775108337402344R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499915599822998R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.4999165534973145R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499917030334473R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.499917030334473R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(21.014455795288086R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(9.406485557556152R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox138)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox140)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox155)
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox126)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox125)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox124)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox123)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox113)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox114)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox115)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox116)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox118)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox163)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox153)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox158)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox162)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox107)
        Me.Table1.Body.SetCellContent(0, 20, Me.TextBox166)
        Me.Table1.Body.SetCellContent(0, 21, Me.TextBox169)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox173)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox177)
        Me.Table1.Body.SetCellContent(0, 25, Me.TextBox181)
        Me.Table1.Body.SetCellContent(0, 44, Me.TextBox227)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox231)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox40)
        Me.Table1.Body.SetCellContent(0, 27, Me.TextBox14)
        Me.Table1.Body.SetCellContent(0, 28, Me.TextBox24)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox39)
        Me.Table1.Body.SetCellContent(0, 31, Me.TextBox44)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox45)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox47)
        Me.Table1.Body.SetCellContent(0, 34, Me.TextBox48)
        Me.Table1.Body.SetCellContent(0, 35, Me.TextBox49)
        Me.Table1.Body.SetCellContent(0, 37, Me.TextBox53)
        Me.Table1.Body.SetCellContent(0, 38, Me.TextBox55)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox56)
        Me.Table1.Body.SetCellContent(0, 40, Me.TextBox99)
        Me.Table1.Body.SetCellContent(0, 41, Me.TextBox101)
        Me.Table1.Body.SetCellContent(0, 43, Me.TextBox105)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox50)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox51)
        Me.Table1.Body.SetCellContent(0, 30, Me.TextBox57)
        Me.Table1.Body.SetCellContent(0, 24, Me.TextBox59)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox60)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox63)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox35)
        tableGroup.Name = "tableGroup"
        tableGroup.ReportItem = Me.TextBox143
        tableGroup1.Name = "tableGroup1"
        tableGroup1.ReportItem = Me.TextBox137
        group5.Name = "group5"
        group5.ReportItem = Me.TextBox20
        group3.Name = "group3"
        group3.ReportItem = Me.TextBox30
        group7.Name = "group7"
        group7.ReportItem = Me.TextBox31
        group10.Name = "group10"
        group10.ReportItem = Me.TextBox32
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox33
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox34
        group2.ChildGroups.Add(group5)
        group2.ChildGroups.Add(group3)
        group2.ChildGroups.Add(group7)
        group2.ChildGroups.Add(group10)
        group2.ChildGroups.Add(group16)
        group2.ChildGroups.Add(group19)
        group2.Name = "group2"
        group2.ReportItem = Me.TextBox12
        tableGroup2.ChildGroups.Add(group2)
        tableGroup2.Name = "tableGroup2"
        tableGroup2.ReportItem = Me.TextBox11
        group4.Name = "group4"
        group4.ReportItem = Me.TextBox141
        group9.Name = "group9"
        group9.ReportItem = Me.TextBox142
        group14.Name = "group14"
        group14.ReportItem = Me.TextBox145
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox146
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox62
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox149
        group1.ChildGroups.Add(group4)
        group1.ChildGroups.Add(group9)
        group1.ChildGroups.Add(group14)
        group1.ChildGroups.Add(group18)
        group1.ChildGroups.Add(group25)
        group1.ChildGroups.Add(group28)
        group1.Name = "group1"
        group1.ReportItem = Me.TextBox139
        group.ChildGroups.Add(group1)
        group.Name = "group"
        group.ReportItem = Me.TextBox144
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox150
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox156
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox152
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox157
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox61
        group37.Name = "group37"
        group37.ReportItem = Me.TextBox161
        group8.ChildGroups.Add(group11)
        group8.ChildGroups.Add(group17)
        group8.ChildGroups.Add(group23)
        group8.ChildGroups.Add(group27)
        group8.ChildGroups.Add(group34)
        group8.ChildGroups.Add(group37)
        group8.Name = "group8"
        group8.ReportItem = Me.TextBox154
        group6.ChildGroups.Add(group8)
        group6.Name = "group6"
        group6.ReportItem = Me.TextBox151
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox170
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox168
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox171
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox172
        group43.Name = "group43"
        group43.ReportItem = Me.TextBox43
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox58
        group15.ChildGroups.Add(group20)
        group15.ChildGroups.Add(group26)
        group15.ChildGroups.Add(group32)
        group15.ChildGroups.Add(group36)
        group15.ChildGroups.Add(group43)
        group15.ChildGroups.Add(group29)
        group15.Name = "group15"
        group15.ReportItem = Me.TextBox176
        group12.ChildGroups.Add(group15)
        group12.Name = "group12"
        group12.ReportItem = Me.TextBox167
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox78
        group38.Name = "group38"
        group38.ReportItem = Me.TextBox80
        group42.Name = "group42"
        group42.ReportItem = Me.TextBox82
        group46.Name = "group46"
        group46.ReportItem = Me.TextBox84
        group52.Name = "group52"
        group52.ReportItem = Me.TextBox41
        group55.Name = "group55"
        group55.ReportItem = Me.TextBox52
        group24.ChildGroups.Add(group30)
        group24.ChildGroups.Add(group38)
        group24.ChildGroups.Add(group42)
        group24.ChildGroups.Add(group46)
        group24.ChildGroups.Add(group52)
        group24.ChildGroups.Add(group55)
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox36
        group21.ChildGroups.Add(group24)
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox15
        group58.Name = "group58"
        group58.ReportItem = Me.TextBox13
        group61.Name = "group61"
        group61.ReportItem = Me.TextBox23
        group64.Name = "group64"
        group64.ReportItem = Me.TextBox38
        group67.Name = "group67"
        group67.ReportItem = Me.TextBox42
        group73.Name = "group73"
        group73.ReportItem = Me.TextBox46
        group76.Name = "group76"
        group76.ReportItem = Me.TextBox54
        group57.ChildGroups.Add(group58)
        group57.ChildGroups.Add(group61)
        group57.ChildGroups.Add(group64)
        group57.ChildGroups.Add(group67)
        group57.ChildGroups.Add(group73)
        group57.ChildGroups.Add(group76)
        group57.Name = "group57"
        group57.ReportItem = Me.TextBox10
        group56.ChildGroups.Add(group57)
        group56.Name = "group56"
        group56.ReportItem = Me.TextBox9
        group79.Name = "group79"
        group79.ReportItem = Me.TextBox79
        group82.Name = "group82"
        group82.ReportItem = Me.TextBox81
        group85.Name = "group85"
        group85.ReportItem = Me.TextBox83
        group88.Name = "group88"
        group88.ReportItem = Me.TextBox85
        group94.Name = "group94"
        group94.ReportItem = Me.TextBox29
        group97.Name = "group97"
        group97.ReportItem = Me.TextBox91
        group78.ChildGroups.Add(group79)
        group78.ChildGroups.Add(group82)
        group78.ChildGroups.Add(group85)
        group78.ChildGroups.Add(group88)
        group78.ChildGroups.Add(group94)
        group78.ChildGroups.Add(group97)
        group78.Name = "group78"
        group78.ReportItem = Me.TextBox37
        group77.ChildGroups.Add(group78)
        group77.Name = "group77"
        group77.ReportItem = Me.TextBox22
        group98.Name = "group98"
        group98.ReportItem = Me.TextBox8
        group101.Name = "group101"
        group101.ReportItem = Me.TextBox16
        Me.Table1.ColumnGroups.Add(tableGroup)
        Me.Table1.ColumnGroups.Add(tableGroup1)
        Me.Table1.ColumnGroups.Add(tableGroup2)
        Me.Table1.ColumnGroups.Add(group)
        Me.Table1.ColumnGroups.Add(group6)
        Me.Table1.ColumnGroups.Add(group12)
        Me.Table1.ColumnGroups.Add(group21)
        Me.Table1.ColumnGroups.Add(group56)
        Me.Table1.ColumnGroups.Add(group77)
        Me.Table1.ColumnGroups.Add(group98)
        Me.Table1.ColumnGroups.Add(group101)
        Me.Table1.ColumnHeadersPrintOnEveryPage = True
        Me.Table1.Docking = Telerik.Reporting.DockingStyle.Fill
    End Sub
End Class
End Namespace
