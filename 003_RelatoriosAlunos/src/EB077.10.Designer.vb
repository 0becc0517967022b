Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart11()
        Dim cfFormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup2 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup7 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup8 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup41 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup42 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup43 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup44 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup45 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup46 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup47 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup48 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup49 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup50 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup51 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup52 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup53 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim cfFormattingRule1 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim cfFormattingRule2 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '
        'TextBox9
        '
        Me.TextBox9.KeepTogether = False
        Me.TextBox9.Multiline = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R))
        Me.TextBox9.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox9.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox9.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox9.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox9.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox9.Style.Color = System.Drawing.Color.Black
        Me.TextBox9.Style.Font.Bold = False
        Me.TextBox9.Style.Font.Name = "Arial"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox9.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox9.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox9.Value = "= Fields.FP7"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(4.699999809265137R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtNomeEscola, Me.pbLogoCentral, Me.Shape2, Me.Shape1, Me.TextBox1, Me.txtAnoLectivoTurma, Me.txtEscola, Me.TextBox12, Me.pbLogoEsquerda, Me.pbLogoDireita})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtNomeEscola
        '
        Me.txtNomeEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9000000953674316R))
        Me.txtNomeEscola.Name = "txtNomeEscola"
        Me.txtNomeEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5000001788139343R))
        Me.txtNomeEscola.Style.Color = System.Drawing.Color.Navy
        Me.txtNomeEscola.Style.Font.Bold = True
        Me.txtNomeEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.txtNomeEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtNomeEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeEscola.Value = ""
        '
        'pbLogoCentral
        '
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.699999809265137R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5999996662139893R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.467507839202881R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.700101852416992R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.8675076961517334R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.699800491333008R), Telerik.Reporting.Drawing.Unit.Cm(0.5999998450279236R))
        Me.TextBox1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox1.Style.Color = System.Drawing.Color.White
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(15.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "MAPA DE FALTAS"
        '
        'txtAnoLectivoTurma
        '
        Me.txtAnoLectivoTurma.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(22.542499542236328R), Telerik.Reporting.Drawing.Unit.Cm(3.5999999046325684R))
        Me.txtAnoLectivoTurma.Name = "txtAnoLectivoTurma"
        Me.txtAnoLectivoTurma.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.150000095367432R), Telerik.Reporting.Drawing.Unit.Cm(0.8999999761581421R))
        Me.txtAnoLectivoTurma.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.txtAnoLectivoTurma.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtAnoLectivoTurma.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtAnoLectivoTurma.Style.Color = System.Drawing.Color.Navy
        Me.txtAnoLectivoTurma.Style.Font.Bold = False
        Me.txtAnoLectivoTurma.Style.Font.Name = "Tahoma"
        Me.txtAnoLectivoTurma.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtAnoLectivoTurma.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtAnoLectivoTurma.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtAnoLectivoTurma.Value = ""
        '
        'txtEscola
        '
        Me.txtEscola.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.0002002716064453R), Telerik.Reporting.Drawing.Unit.Cm(3.8910417556762695R))
        Me.txtEscola.Name = "txtEscola"
        Me.txtEscola.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.193553924560547R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.txtEscola.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.txtEscola.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscola.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.txtEscola.Style.Color = System.Drawing.Color.Black
        Me.txtEscola.Style.Font.Bold = False
        Me.txtEscola.Style.Font.Name = "Tahoma"
        Me.txtEscola.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtEscola.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtEscola.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscola.Value = ""
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(3.8910417556762695R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.0R), Telerik.Reporting.Drawing.Unit.Cm(0.6000003218650818R))
        Me.TextBox12.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.TextBox12.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox12.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox12.Style.Color = System.Drawing.Color.White
        Me.TextBox12.Style.Font.Bold = False
        Me.TextBox12.Style.Font.Name = "Arial"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox12.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox12.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox12.Value = "Escola"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'pbLogoDireita
        '
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(23.489999771118164R), Telerik.Reporting.Drawing.Unit.Cm(0.30000004172325134R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'detail
        '
        cfFormattingRule58.Filters.Add(New Telerik.Reporting.Filter("=Fields.MostraSegundaTabela", Telerik.Reporting.FilterOperator.Equal, "False"))
        cfFormattingRule58.Style.Visible = False
        Me.detail.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {cfFormattingRule58})
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'Table2
        '
        Me.Table2.Bindings.AddRange(New Telerik.Reporting.Binding() {New Telerik.Reporting.Binding("DataSource", "=Fields.DataSource")})
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(6.099996089935303R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4600001871585846R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4600001871585846R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.46000000834465027R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.9999999403953552R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.3999999761581421R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox60)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox61)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox62)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox64)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox65)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox66)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox67)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox68)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox70)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox72)
        Me.Table2.Body.SetCellContent(0, 44, Me.TextBox73)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox74)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox75)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox76)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox77)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox78)
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox79)
        Me.Table2.Body.SetCellContent(0, 27, Me.TextBox80)
        Me.Table2.Body.SetCellContent(0, 28, Me.TextBox81)
        Me.Table2.Body.SetCellContent(0, 29, Me.TextBox133)
        Me.Table2.Body.SetCellContent(0, 32, Me.TextBox138)
        Me.Table2.Body.SetCellContent(0, 33, Me.TextBox139)
        Me.Table2.Body.SetCellContent(0, 34, Me.TextBox140)
        Me.Table2.Body.SetCellContent(0, 35, Me.TextBox144)
        Me.Table2.Body.SetCellContent(0, 38, Me.TextBox147)
        Me.Table2.Body.SetCellContent(0, 39, Me.TextBox149)
        Me.Table2.Body.SetCellContent(0, 40, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 41, Me.TextBox153)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox173)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox232)
        Me.Table2.Body.SetCellContent(0, 31, Me.TextBox239)
        Me.Table2.Body.SetCellContent(0, 37, Me.TextBox167)
        Me.Table2.Body.SetCellContent(0, 43, Me.TextBox233)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox40)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox42)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox53)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox89)
        Me.Table2.Body.SetCellContent(0, 30, Me.TextBox92)
        Me.Table2.Body.SetCellContent(0, 36, Me.TextBox98)
        Me.Table2.Body.SetCellContent(0, 42, Me.TextBox100)
        tableGroup1.ReportItem = Me.TextBox178
        tableGroup2.ReportItem = Me.TextBox179
        tableGroup4.Name = "Group3"
        tableGroup4.ReportItem = Me.TextBox180
        tableGroup5.Name = "Group2"
        tableGroup5.ReportItem = Me.TextBox181
        tableGroup6.Name = "Group5"
        tableGroup6.ReportItem = Me.TextBox182
        tableGroup7.Name = "Group7"
        tableGroup7.ReportItem = Me.TextBox183
        tableGroup8.Name = "group7"
        tableGroup8.ReportItem = Me.TextBox164
        tableGroup9.Name = "Group49"
        tableGroup9.ReportItem = Me.TextBox244
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup3.ChildGroups.Add(tableGroup7)
        tableGroup3.ChildGroups.Add(tableGroup8)
        tableGroup3.ChildGroups.Add(tableGroup9)
        tableGroup3.ReportItem = Me.txtDisc8
        tableGroup11.Name = "Group4"
        tableGroup11.ReportItem = Me.TextBox186
        tableGroup12.Name = "Group8"
        tableGroup12.ReportItem = Me.TextBox187
        tableGroup13.Name = "Group10"
        tableGroup13.ReportItem = Me.TextBox188
        tableGroup14.Name = "Group12"
        tableGroup14.ReportItem = Me.TextBox189
        tableGroup15.Name = "group8"
        tableGroup15.ReportItem = Me.TextBox29
        tableGroup16.Name = "Group53"
        tableGroup16.ReportItem = Me.TextBox97
        tableGroup10.ChildGroups.Add(tableGroup11)
        tableGroup10.ChildGroups.Add(tableGroup12)
        tableGroup10.ChildGroups.Add(tableGroup13)
        tableGroup10.ChildGroups.Add(tableGroup14)
        tableGroup10.ChildGroups.Add(tableGroup15)
        tableGroup10.ChildGroups.Add(tableGroup16)
        tableGroup10.Name = "Group1"
        tableGroup10.ReportItem = Me.txtDisc9
        tableGroup18.Name = "Group9"
        tableGroup18.ReportItem = Me.TextBox192
        tableGroup19.Name = "Group13"
        tableGroup19.ReportItem = Me.TextBox193
        tableGroup20.Name = "Group15"
        tableGroup20.ReportItem = Me.TextBox194
        tableGroup21.Name = "Group17"
        tableGroup21.ReportItem = Me.TextBox195
        tableGroup22.Name = "group9"
        tableGroup22.ReportItem = Me.TextBox52
        tableGroup23.Name = "Group55"
        tableGroup23.ReportItem = Me.TextBox172
        tableGroup17.ChildGroups.Add(tableGroup18)
        tableGroup17.ChildGroups.Add(tableGroup19)
        tableGroup17.ChildGroups.Add(tableGroup20)
        tableGroup17.ChildGroups.Add(tableGroup21)
        tableGroup17.ChildGroups.Add(tableGroup22)
        tableGroup17.ChildGroups.Add(tableGroup23)
        tableGroup17.Name = "Group6"
        tableGroup17.ReportItem = Me.txtDisc10
        tableGroup25.Name = "Group19"
        tableGroup25.ReportItem = Me.TextBox198
        tableGroup26.Name = "Group21"
        tableGroup26.ReportItem = Me.TextBox199
        tableGroup27.Name = "Group23"
        tableGroup27.ReportItem = Me.TextBox200
        tableGroup28.Name = "Group25"
        tableGroup28.ReportItem = Me.TextBox201
        tableGroup29.Name = "group10"
        tableGroup29.ReportItem = Me.TextBox88
        tableGroup30.Name = "Group57"
        tableGroup30.ReportItem = Me.TextBox175
        tableGroup24.ChildGroups.Add(tableGroup25)
        tableGroup24.ChildGroups.Add(tableGroup26)
        tableGroup24.ChildGroups.Add(tableGroup27)
        tableGroup24.ChildGroups.Add(tableGroup28)
        tableGroup24.ChildGroups.Add(tableGroup29)
        tableGroup24.ChildGroups.Add(tableGroup30)
        tableGroup24.Name = "Group18"
        tableGroup24.ReportItem = Me.txtDisc11
        tableGroup32.Name = "Group27"
        tableGroup32.ReportItem = Me.TextBox203
        tableGroup33.Name = "Group14"
        tableGroup33.ReportItem = Me.TextBox204
        tableGroup34.Name = "Group20"
        tableGroup34.ReportItem = Me.TextBox206
        tableGroup35.Name = "Group24"
        tableGroup35.ReportItem = Me.TextBox207
        tableGroup36.Name = "group11"
        tableGroup36.ReportItem = Me.TextBox90
        tableGroup37.Name = "Group59"
        tableGroup37.ReportItem = Me.TextBox184
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.ChildGroups.Add(tableGroup33)
        tableGroup31.ChildGroups.Add(tableGroup34)
        tableGroup31.ChildGroups.Add(tableGroup35)
        tableGroup31.ChildGroups.Add(tableGroup36)
        tableGroup31.ChildGroups.Add(tableGroup37)
        tableGroup31.Name = "Group26"
        tableGroup31.ReportItem = Me.txtDisc12
        tableGroup39.Name = "Group29"
        tableGroup39.ReportItem = Me.TextBox209
        tableGroup40.Name = "Group16"
        tableGroup40.ReportItem = Me.TextBox210
        tableGroup41.Name = "Group30"
        tableGroup41.ReportItem = Me.TextBox211
        tableGroup42.Name = "Group32"
        tableGroup42.ReportItem = Me.TextBox212
        tableGroup43.Name = "group12"
        tableGroup43.ReportItem = Me.TextBox95
        tableGroup44.Name = "Group46"
        tableGroup44.ReportItem = Me.TextBox238
        tableGroup38.ChildGroups.Add(tableGroup39)
        tableGroup38.ChildGroups.Add(tableGroup40)
        tableGroup38.ChildGroups.Add(tableGroup41)
        tableGroup38.ChildGroups.Add(tableGroup42)
        tableGroup38.ChildGroups.Add(tableGroup43)
        tableGroup38.ChildGroups.Add(tableGroup44)
        tableGroup38.Name = "Group28"
        tableGroup38.ReportItem = Me.txtDisc13
        tableGroup46.Name = "Group22"
        tableGroup46.ReportItem = Me.TextBox215
        tableGroup47.Name = "Group33"
        tableGroup47.ReportItem = Me.TextBox216
        tableGroup48.Name = "Group35"
        tableGroup48.ReportItem = Me.TextBox217
        tableGroup49.Name = "Group37"
        tableGroup49.ReportItem = Me.TextBox218
        tableGroup50.Name = "group13"
        tableGroup50.ReportItem = Me.TextBox99
        tableGroup51.Name = "Group50"
        tableGroup51.ReportItem = Me.TextBox166
        tableGroup45.ChildGroups.Add(tableGroup46)
        tableGroup45.ChildGroups.Add(tableGroup47)
        tableGroup45.ChildGroups.Add(tableGroup48)
        tableGroup45.ChildGroups.Add(tableGroup49)
        tableGroup45.ChildGroups.Add(tableGroup50)
        tableGroup45.ChildGroups.Add(tableGroup51)
        tableGroup45.Name = "Group11"
        tableGroup45.ReportItem = Me.txtDisc14
        tableGroup52.Name = "Group63"
        tableGroup52.ReportItem = Me.TextBox248
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(tableGroup3)
        Me.Table2.ColumnGroups.Add(tableGroup10)
        Me.Table2.ColumnGroups.Add(tableGroup17)
        Me.Table2.ColumnGroups.Add(tableGroup24)
        Me.Table2.ColumnGroups.Add(tableGroup31)
        Me.Table2.ColumnGroups.Add(tableGroup38)
        Me.Table2.ColumnGroups.Add(tableGroup45)
        Me.Table2.ColumnGroups.Add(tableGroup52)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox60, Me.TextBox61, Me.TextBox62, Me.TextBox63, Me.TextBox64, Me.TextBox65, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox78, Me.TextBox79, Me.TextBox80, Me.TextBox81, Me.TextBox133, Me.TextBox138, Me.TextBox139, Me.TextBox140, Me.TextBox144, Me.TextBox147, Me.TextBox149, Me.TextBox150, Me.TextBox153, Me.TextBox170, Me.TextBox173, Me.TextBox176, Me.TextBox232, Me.TextBox239, Me.TextBox167, Me.TextBox233, Me.TextBox40, Me.TextBox42, Me.TextBox53, Me.TextBox89, Me.TextBox92, Me.TextBox98, Me.TextBox100, Me.TextBox178, Me.TextBox179, Me.txtDisc8, Me.TextBox180, Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox164, Me.TextBox244, Me.txtDisc9, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox29, Me.TextBox97, Me.txtDisc10, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox52, Me.TextBox172, Me.txtDisc11, Me.TextBox198, Me.TextBox199, Me.TextBox200, Me.TextBox201, Me.TextBox88, Me.TextBox175, Me.txtDisc12, Me.TextBox203, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox90, Me.TextBox184, Me.txtDisc13, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox95, Me.TextBox238, Me.txtDisc14, Me.TextBox215, Me.TextBox216, Me.TextBox217, Me.TextBox218, Me.TextBox99, Me.TextBox166, Me.TextBox248})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.Table2.Name = "Table2"
        tableGroup53.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        tableGroup53.Name = "DetailGroup"
        Me.Table2.RowGroups.Add(tableGroup53)
        Me.Table2.RowHeadersPrintOnEveryPage = True
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.70000457763672R), Telerik.Reporting.Drawing.Unit.Cm(1.299999713897705R))
        '
        'TextBox60
        '
        cfFormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        cfFormattingRule1.Style.Color = System.Drawing.Color.Navy
        cfFormattingRule1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        cfFormattingRule1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        cfFormattingRule1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {cfFormattingRule1})
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox60.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox60.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox60.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox60.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox60.Style.Color = System.Drawing.Color.Black
        Me.TextBox60.Style.Font.Bold = False
        Me.TextBox60.Style.Font.Name = "Arial"
        Me.TextBox60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox60.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox60.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox60.Value = "= Fields.Num_Ordem"
        '
        'TextBox61
        '
        cfFormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        cfFormattingRule2.Style.Color = System.Drawing.Color.Navy
        cfFormattingRule2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        cfFormattingRule2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {cfFormattingRule2})
        Me.TextBox61.Multiline = False
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.099999904632568R), Telerik.Reporting.Drawing.Unit.Cm(0.3999999463558197R))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Transparent
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox61.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox61.Style.Color = System.Drawing.Color.Black
        Me.TextBox61.Style.Font.Bold = False
        Me.TextBox61.Style.Font.Name = "Arial"
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "= Fields.Nome"
    End Sub
End Class
End Namespace
