Namespace Relatorios.Alunos
Partial Class EB079a
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart4()
        '
        'TextBox280
        '
        Me.TextBox280.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox280.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox280.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox280.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox280.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox280.Style.Color = System.Drawing.Color.Navy
        Me.TextBox280.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox280.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox280.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox280.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox280.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox280.StyleName = ""
        Me.TextBox280.Value = "F"
        '
        'TextBox284
        '
        Me.TextBox284.CanGrow = False
        Me.TextBox284.Name = "TextBox284"
        Me.TextBox284.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.29999998211860657R), Telerik.Reporting.Drawing.Unit.Cm(0.40000003576278687R))
        Me.TextBox284.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox284.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox284.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox284.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox284.Style.Color = System.Drawing.Color.Navy
        Me.TextBox284.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox284.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox284.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox284.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox284.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox284.StyleName = ""
        Me.TextBox284.Value = "R"
        '
        'TextBox290
        '
        Me.TextBox290.CanGrow = False
        Me.TextBox290.Name = "TextBox290"
        Me.TextBox290.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.30000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.TextBox290.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox290.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox290.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox290.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox290.Style.Color = System.Drawing.Color.Navy
        Me.TextBox290.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox290.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox290.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox290.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox290.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox290.StyleName = ""
        Me.TextBox290.Value = "N"
        '
        'txtDisc19
        '
        Me.txtDisc19.CanGrow = False
        Me.txtDisc19.Multiline = False
        Me.txtDisc19.Name = "txtDisc19"
        Me.txtDisc19.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R), Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R))
        Me.txtDisc19.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtDisc19.Style.BorderColor.Left = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderColor.Right = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderColor.Top = System.Drawing.Color.White
        Me.txtDisc19.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtDisc19.Style.Color = System.Drawing.Color.Navy
        Me.txtDisc19.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtDisc19.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDisc19.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtDisc19.StyleName = ""
        Me.txtDisc19.Value = ""
        '
        'TextBox272
        '
        Me.TextBox272.CanGrow = False
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.9000000357627869R))
        Me.TextBox272.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox272.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox272.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox272.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox272.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox272.Style.BorderColor.Top = System.Drawing.Color.White
        Me.TextBox272.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.StyleName = ""
        Me.TextBox272.Value = "CF"
        '
        'TextBox130
        '
        Me.TextBox130.CanGrow = False
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Bottom = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox130.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox130.Style.Color = System.Drawing.Color.Navy
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = "COMP. PRÁTICA"
        '
        'TextBox288
        '
        Me.TextBox288.CanGrow = False
        Me.TextBox288.Name = "TextBox288"
        Me.TextBox288.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.100000023841858R), Telerik.Reporting.Drawing.Unit.Cm(1.4000000953674316R))
        Me.TextBox288.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox288.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox288.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox288.Style.Color = System.Drawing.Color.Navy
        Me.TextBox288.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox288.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox288.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox288.StyleName = ""
        Me.TextBox288.Value = "CF. CURSO"
        '
        'TextBox286
        '
        Me.TextBox286.CanGrow = False
        Me.TextBox286.Name = "TextBox286"
        Me.TextBox286.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
        Me.TextBox286.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Right = System.Drawing.Color.White
        Me.TextBox286.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox286.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox286.Style.Color = System.Drawing.Color.Navy
        Me.TextBox286.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox286.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox286.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox286.StyleName = ""
        Me.TextBox286.Value = "Averbamentos"
        '
        'TextBox289
        '
        Me.TextBox289.CanGrow = False
        Me.TextBox289.Name = "TextBox289"
        Me.TextBox289.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.800000011920929R), Telerik.Reporting.Drawing.Unit.Cm(1.399999976158142R))
        Me.TextBox289.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Bottom = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Left = System.Drawing.Color.White
        Me.TextBox289.Style.BorderColor.Right = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox289.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox289.Style.Color = System.Drawing.Color.Navy
        Me.TextBox289.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox289.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox289.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox289.StyleName = ""
        Me.TextBox289.Value = "N.º Proc."
        '
        'htmlLegenda
        '
        Me.htmlLegenda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.15000000596046448R))
        Me.htmlLegenda.Name = "htmlLegenda"
        Me.htmlLegenda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.660003185272217R), Telerik.Reporting.Drawing.Unit.Cm(1.4299999475479126R))
        Me.htmlLegenda.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.htmlLegenda.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.htmlLegenda.Value = ""
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.099999904632568R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.txtNomeEscola, Me.pbLogoDireita, Me.pbLogoEsquerda, Me.Shape1, Me.txtTituloReport, Me.txtAnoLetivoPeriodoAnoTurma, Me.txtCursoCEF, Me.txtEscola, Me.TextBox3, Me.TextBox7, Me.TextBox9, Me.TextBox10})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.000000953674316R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.0999999046325684R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.979999542236328R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.3968749940395355R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(1.5199999809265137R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(2.6999998092651367R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'txtTituloReport
        '
        Me.txtTituloReport.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.0R))
        Me.txtTituloReport.Name = "txtTituloReport"
        Me.txtTituloReport.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700000762939453R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.txtTituloReport.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.txtTituloReport.Style.Color = System.Drawing.Color.White
        Me.txtTituloReport.Style.Font.Bold = True
        Me.txtTituloReport.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.txtTituloReport.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTituloReport.Value = "PAUTA DE AVALIAÇÃO"
        '
        'txtAnoLetivoPeriodoAnoTurma
        '
        Me.txtAnoLetivoPeriodoAnoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(3.8000001907348633R))
        Me.txtAnoLetivoPeriodoAnoTurma.Name = "txtAnoLetivoPeriodoAnoTurma"
        Me.txtAnoLetivoPeriodoAnoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.300000190734863R), Telerik.Reporting.Drawing.Unit.Cm(1.100000262260437R))
        Me.txtAnoLetivoPeriodoAnoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodoAnoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLetivoPeriodoAnoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtAnoLetivoPeriodoAnoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLetivoPeriodoAnoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtAnoLetivoPeriodoAnoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLetivoPeriodoAnoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLetivoPeriodoAnoTurma.Value = ""
        '
        'txtCursoCEF
        '
        Me.txtCursoCEF.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.029999732971191R), Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R))
        Me.txtCursoCEF.Multiline = False
        Me.txtCursoCEF.Name = "txtCursoCEF"
        Me.txtCursoCEF.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.710000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtCursoCEF.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtCursoCEF.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtCursoCEF.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtCursoCEF.Style.Color = System.Drawing.Color.Black
        Me.txtCursoCEF.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtCursoCEF.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCursoCEF.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCursoCEF.Value = ""
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.029999732971191R), Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R))
        Me.txtEscola.Multiline = False
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.710000038146973R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        '
        'TextBox3
        '
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.429999828338623R), Telerik.Reporting.Drawing.Unit.Cm(3.799999952316284R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox3.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox3.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox3.Style.Color = System.Drawing.Color.White
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox3.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox3.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox3.Value = "Escola"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.429999828338623R), Telerik.Reporting.Drawing.Unit.Cm(4.400000095367432R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox7.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox7.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox7.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox7.Style.Color = System.Drawing.Color.White
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox7.Value = "CEF"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.5R), Telerik.Reporting.Drawing.Unit.Cm(4.210000038146973R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Value = "Afixado em:"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(25.200000762939453R), Telerik.Reporting.Drawing.Unit.Cm(4.210000038146973R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.373542070388794R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox10.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox10.Value = "_____/_____/_____"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.8000004291534424R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1})
        Me.detail.Name = "detail"
        '
        'Table1
        '
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0000005960464478R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.694999933242798R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001907348633R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001609325409R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.3000001013278961R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.0999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.000000238418579R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8000003099441528R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4000004231929779R)))
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox2)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox5)
        Me.Table1.Body.SetCellContent(0, 2, Me.txtAbcense74)
        Me.Table1.Body.SetCellContent(0, 3, Me.txtAbcense13)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 5, Me.txtAbcense55)
        Me.Table1.Body.SetCellContent(0, 6, Me.txtAbcense71)
        Me.Table1.Body.SetCellContent(0, 7, Me.textbox79)
        Me.Table1.Body.SetCellContent(0, 8, Me.txtAbcense89)
        Me.Table1.Body.SetCellContent(0, 9, Me.txtAbcense137)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox138)
        Me.Table1.Body.SetCellContent(0, 11, Me.txtAbcense140)
        Me.Table1.Body.SetCellContent(0, 12, Me.txtAbcense141)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox143)
        Me.Table1.Body.SetCellContent(0, 14, Me.txtAbcense146)
        Me.Table1.Body.SetCellContent(0, 15, Me.txtAbcense147)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox177)
        Me.Table1.Body.SetCellContent(0, 17, Me.txtAbcense179)
        Me.Table1.Body.SetCellContent(0, 18, Me.txtAbcense180)
        Me.Table1.Body.SetCellContent(0, 19, Me.TextBox181)
        Me.Table1.Body.SetCellContent(0, 20, Me.txtAbcense183)
        Me.Table1.Body.SetCellContent(0, 21, Me.txtAbcense184)
        Me.Table1.Body.SetCellContent(0, 22, Me.TextBox185)
        Me.Table1.Body.SetCellContent(0, 23, Me.TextBox187)
        Me.Table1.Body.SetCellContent(0, 24, Me.txtAbcense213)
        Me.Table1.Body.SetCellContent(0, 25, Me.txtAbcense193)
        Me.Table1.Body.SetCellContent(0, 26, Me.TextBox198)
        Me.Table1.Body.SetCellContent(0, 27, Me.txtAbcense204)
        Me.Table1.Body.SetCellContent(0, 28, Me.txtAbcense209)
        Me.Table1.Body.SetCellContent(0, 29, Me.TextBox214)
        Me.Table1.Body.SetCellContent(0, 30, Me.txtAbcense216)
        Me.Table1.Body.SetCellContent(0, 31, Me.txtAbcense217)
        Me.Table1.Body.SetCellContent(0, 32, Me.TextBox218)
        Me.Table1.Body.SetCellContent(0, 33, Me.TextBox219)
        Me.Table1.Body.SetCellContent(0, 34, Me.txtAbcense242)
        Me.Table1.Body.SetCellContent(0, 35, Me.txtAbcense224)
        Me.Table1.Body.SetCellContent(0, 36, Me.TextBox230)
        Me.Table1.Body.SetCellContent(0, 37, Me.txtAbcense235)
        Me.Table1.Body.SetCellContent(0, 38, Me.txtAbcense240)
        Me.Table1.Body.SetCellContent(0, 39, Me.TextBox244)
        Me.Table1.Body.SetCellContent(0, 40, Me.txtAbcense245)
        Me.Table1.Body.SetCellContent(0, 41, Me.txtAbcense246)
        Me.Table1.Body.SetCellContent(0, 42, Me.TextBox248)
        Me.Table1.Body.SetCellContent(0, 43, Me.txtAbcense249)
        Me.Table1.Body.SetCellContent(0, 44, Me.txtAbcense250)
        Me.Table1.Body.SetCellContent(0, 45, Me.TextBox252)
        Me.Table1.Body.SetCellContent(0, 46, Me.txtAbcense253)
        Me.Table1.Body.SetCellContent(0, 47, Me.txtAbcense254)
        Me.Table1.Body.SetCellContent(0, 48, Me.TextBox256)
        Me.Table1.Body.SetCellContent(0, 49, Me.txtAbcense257)
        Me.Table1.Body.SetCellContent(0, 50, Me.txtAbcense258)
        Me.Table1.Body.SetCellContent(0, 51, Me.TextBox260)
        Me.Table1.Body.SetCellContent(0, 52, Me.txtAbcense261)
        Me.Table1.Body.SetCellContent(0, 53, Me.txtAbcense262)
        Me.Table1.Body.SetCellContent(0, 54, Me.TextBox264)
        Me.Table1.Body.SetCellContent(0, 55, Me.TextBox265)
        Me.Table1.Body.SetCellContent(0, 56, Me.txtAbcense277)
        Me.Table1.Body.SetCellContent(0, 57, Me.txtAbcense270)
        Me.Table1.Body.SetCellContent(0, 58, Me.TextBox276)
        Me.Table1.Body.SetCellContent(0, 59, Me.txtAbcense278)
        Me.Table1.Body.SetCellContent(0, 60, Me.txtAbcense281)
        Me.Table1.Body.SetCellContent(0, 61, Me.TextBox282)
        Me.Table1.Body.SetCellContent(0, 62, Me.TextBox283)
        Me.Table1.Body.SetCellContent(0, 63, Me.TextBox293)
    End Sub
End Class
End Namespace
