Partial Class P110_2022_UFCD
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim StyleRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        Dim StyleRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule
        '
        'TextBox78
        '
        StyleRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        StyleRule4.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox78.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {StyleRule4})
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999991655349731), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox78.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox78.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox78.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox78.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.StyleName = ""
        Me.TextBox78.Value = "= GetValor(Fields.Faltas3)"
        '
        'TextBox130
        '
        Me.TextBox130.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        StyleRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        StyleRule5.Style.BackgroundColor = System.Drawing.Color.Lavender
        Me.TextBox130.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {StyleRule5})
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999991655349731), Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567))
        Me.TextBox130.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox130.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox130.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox130.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox130.StyleName = ""
        Me.TextBox130.Value = "= GetValor(Fields.Faltas4)"
        '
        'TextBox141
        '
        Me.TextBox141.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox141.Name = "TextBox141"
        Me.TextBox141.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox141.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox141.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox141.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox141.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox141.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox141.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox141.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox141.StyleName = ""
        Me.TextBox141.Value = "= GetValor(Fields.Faltas6)"
        '
        'TextBox136
        '
        Me.TextBox136.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567))
        Me.TextBox136.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox136.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox136.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox136.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox136.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox136.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox136.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox136.StyleName = ""
        Me.TextBox136.Value = "= GetValor(Fields.Faltas7)"
        '
        'TextBox138
        '
        Me.TextBox138.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox138.Name = "TextBox138"
        Me.TextBox138.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999991655349731), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox138.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox138.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox138.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox138.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox138.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox138.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox138.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox138.StyleName = ""
        Me.TextBox138.Value = "= GetValor(Fields.Faltas8)"
        '
        'TextBox140
        '
        Me.TextBox140.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox140.Name = "TextBox140"
        Me.TextBox140.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999991655349731), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox140.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox140.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox140.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox140.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox140.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox140.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox140.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox140.StyleName = ""
        Me.TextBox140.Value = "= GetValor(Fields.Faltas9)"
        '
        'TextBox58
        '
        Me.TextBox58.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567))
        Me.TextBox58.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "= GetValor(Fields.Faltas10)"
        '
        'TextBox53
        '
        Me.TextBox53.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox53.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox53.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox53.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox53.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox53.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox53.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox53.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox53.StyleName = ""
        Me.TextBox53.Value = "= GetValor(Fields.Faltas11)"
        '
        'TextBox57
        '
        Me.TextBox57.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox57.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "= GetValor(Fields.Faltas12)"
        '
        'TextBox63
        '
        Me.TextBox63.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.65000003576278687), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox63.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox63.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox63.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox63.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.StyleName = ""
        Me.TextBox63.Value = "= GetValor(Fields.Faltas14)"
        '
        'TextBox59
        '
        Me.TextBox59.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999982118606567))
        Me.TextBox59.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "= GetValor(Fields.Faltas13)"
        '
        'TextBox61
        '
        Me.TextBox61.Bindings.Add(New Telerik.Reporting.Binding("Style.BackgroundColor", "= IIF(MostrarFaltas(), IIF(RowNumber()%2 = 0, ""Lavender"", ""Transparent""), ""LightGray"")"))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.64999997615814209), Telerik.Reporting.Drawing.Unit.Cm(0.49999979138374329))
        Me.TextBox61.Style.BackgroundColor = System.Drawing.Color.Empty
        Me.TextBox61.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox61.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox61.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.StyleName = ""
        Me.TextBox61.Value = "= GetValor(Fields.Faltas15)"
        '
        'detail
        '
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.052083335816860199R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = False
        '
        'txtTitutoDT
        '
        Me.txtTitutoDT.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.125690460205078R), Telerik.Reporting.Drawing.Unit.Cm(0.19791831076145172R))
        Me.txtTitutoDT.Name = "txtTitutoDT"
        Me.txtTitutoDT.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000027656555176R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.txtTitutoDT.Style.Color = System.Drawing.Color.Black
        Me.txtTitutoDT.Style.Font.Name = "Berlin Sans FB"
        Me.txtTitutoDT.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtTitutoDT.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTitutoDT.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtTitutoDT.Value = ""
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.125690460205078R), Telerik.Reporting.Drawing.Unit.Cm(1.252087116241455R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5R), Telerik.Reporting.Drawing.Unit.Cm(1.252087116241455R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'TextBox142
        '
        Me.TextBox142.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(24.5R), Telerik.Reporting.Drawing.Unit.Cm(0.19791831076145172R))
        Me.TextBox142.Name = "TextBox142"
        Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000027656555176R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.TextBox142.Style.Color = System.Drawing.Color.Black
        Me.TextBox142.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox142.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox142.Value = "O(A) Diretor(a) de Curso:"
        '
        'txtCargoDirecao
        '
        Me.txtCargoDirecao.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.954172134399414R), Telerik.Reporting.Drawing.Unit.Cm(0.19791831076145172R))
        Me.txtCargoDirecao.Name = "txtCargoDirecao"
        Me.txtCargoDirecao.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000027656555176R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.txtCargoDirecao.Style.Color = System.Drawing.Color.Black
        Me.txtCargoDirecao.Style.Font.Name = "Berlin Sans FB"
        Me.txtCargoDirecao.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtCargoDirecao.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtCargoDirecao.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtCargoDirecao.Value = ""
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(30.954172134399414R), Telerik.Reporting.Drawing.Unit.Cm(1.252087116241455R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.1000008583068848R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'TextBox144
        '
        Me.TextBox144.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.225688934326172R), Telerik.Reporting.Drawing.Unit.Cm(0.19791831076145172R))
        Me.TextBox144.Name = "TextBox144"
        Me.TextBox144.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000021934509277R), Telerik.Reporting.Drawing.Unit.Cm(0.60000091791152954R))
        Me.TextBox144.Style.Color = System.Drawing.Color.Black
        Me.TextBox144.Style.Font.Name = "Berlin Sans FB"
        Me.TextBox144.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox144.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox144.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox144.Value = "Afixada em:"
        '
        'TextBox145
        '
        Me.TextBox145.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(37.225688934326172R), Telerik.Reporting.Drawing.Unit.Cm(0.9520861506462097R))
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.7000021934509277R), Telerik.Reporting.Drawing.Unit.Cm(0.40000128746032715R))
        Me.TextBox145.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox145.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox145.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox145.Value = "___/___/_____"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.2979192733764648R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Shape4, Me.TextBox39, Me.TextBox38, Me.TextBox1, Me.pbLogoRodape, Me.txtNomeMod, Me.txtEmpresa, Me.txtEscolaLicenciada, Me.txtTitutoDT, Me.Shape1, Me.Shape2, Me.TextBox142, Me.txtCargoDirecao, Me.Shape3, Me.TextBox144, Me.TextBox145})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        Me.pageFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Gray
        Me.pageFooterSection1.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.pageFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.pageFooterSection1.Style.Color = System.Drawing.Color.Gray
        '
        'Shape4
        '
        Me.Shape4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.5888546705245972R))
        Me.Shape4.Name = "Shape4"
        Me.Shape4.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(41.0R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        '
        'TextBox39
        '
        Me.TextBox39.Format = "{0:t}"
        Me.TextBox39.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.973838806152344R), Telerik.Reporting.Drawing.Unit.Cm(2.2716667652130127R))
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox39.Style.Font.Name = "Tahoma"
        Me.TextBox39.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox39.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox39.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox39.Value = "= Now()"
        '
        'TextBox38
        '
        Me.TextBox38.Format = "{0:d}"
        Me.TextBox38.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(38.973838806152344R), Telerik.Reporting.Drawing.Unit.Cm(1.8218752145767212R))
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9870918989181519R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox38.Style.Font.Name = "Tahoma"
        Me.TextBox38.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox38.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox38.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox38.Value = "= Now()"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(36.777797698974609R), Telerik.Reporting.Drawing.Unit.Cm(1.8218752145767212R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.1238570213317871R), Telerik.Reporting.Drawing.Unit.Cm(0.40000000596046448R))
        Me.TextBox1.Style.Font.Name = "Tahoma"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(9.0R)
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "Impresso em:"
        '
        'pbLogoRodape
        '
        Me.pbLogoRodape.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7979183197021484R))
        Me.pbLogoRodape.Name = "pbLogoRodape"
        Me.pbLogoRodape.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.000001907348633R), Telerik.Reporting.Drawing.Unit.Cm(1.3523004055023193R))
        Me.pbLogoRodape.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txtNomeMod
        '
        Me.txtNomeMod.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtNomeMod.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.7454191446304321R))
        Me.txtNomeMod.Name = "txtNomeMod"
        Me.txtNomeMod.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.3000004291534424R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtNomeMod.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtNomeMod.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtNomeMod.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtNomeMod.Style.Color = System.Drawing.Color.Black
        Me.txtNomeMod.Style.Font.Bold = False
        Me.txtNomeMod.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.txtNomeMod.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtNomeMod.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtNomeMod.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtNomeMod.Value = ""
        '
        'txtEmpresa
        '
        Me.txtEmpresa.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEmpresa.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.2216691970825195R))
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.2000017166137695R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEmpresa.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEmpresa.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEmpresa.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEmpresa.Style.Color = System.Drawing.Color.Black
        Me.txtEmpresa.Style.Font.Bold = False
        Me.txtEmpresa.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEmpresa.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEmpresa.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEmpresa.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEmpresa.Value = ""
        '
        'txtEscolaLicenciada
        '
        Me.txtEscolaLicenciada.Anchoring = CType(((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left) _
            Or Telerik.Reporting.AnchoringStyles.Right), Telerik.Reporting.AnchoringStyles)
        Me.txtEscolaLicenciada.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.6979191303253174R))
        Me.txtEscolaLicenciada.Name = "txtEscolaLicenciada"
        Me.txtEscolaLicenciada.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.4000024795532227R), Telerik.Reporting.Drawing.Unit.Cm(0.40000021457672119R))
        Me.txtEscolaLicenciada.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.txtEscolaLicenciada.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.txtEscolaLicenciada.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.txtEscolaLicenciada.Style.Color = System.Drawing.Color.Black
        Me.txtEscolaLicenciada.Style.Font.Bold = False
        Me.txtEscolaLicenciada.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.txtEscolaLicenciada.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.txtEscolaLicenciada.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtEscolaLicenciada.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txtEscolaLicenciada.Value = ""
        '
        'ObjectDataSource1
        '
        Me.ObjectDataSource1.Name = "ObjectDataSource1"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.13229167461395264R)
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        Me.ReportFooterSection1.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.ReportFooterSection1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.ReportFooterSection1.Style.Visible = False
        '
        'PageHeaderSection1
        '
        Me.PageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(5.3000001907348633R)
        Me.PageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoEsquerda, Me.txt_AnoLec_Periodo, Me.TextBox40, Me.txtNomeCursoAnoInicioFim, Me.pbLogoSoMinEducacao, Me.pbLogoSoMinTrabalho, Me.txtNomeEscola, Me.TextBox3, Me.pbLogoMinTrabalho, Me.pbLogoDireita, Me.txtTituloRelatorio, Me.pbLogoMinEducacao, Me.txtTurma})
        Me.PageHeaderSection1.Name = "PageHeaderSection1"
        '
        'pbLogoEsquerda
        '
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(1.2000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.50000005960464478R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.8000003099441528R), Telerik.Reporting.Drawing.Unit.Cm(1.6999999284744263R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'txt_AnoLec_Periodo
        '
        Me.txt_AnoLec_Periodo.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0999999046325684R))
        Me.txt_AnoLec_Periodo.Name = "txt_AnoLec_Periodo"
        Me.txt_AnoLec_Periodo.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.999999523162842R), Telerik.Reporting.Drawing.Unit.Cm(0.50000017881393433R))
        Me.txt_AnoLec_Periodo.Style.Font.Name = "Arial"
        Me.txt_AnoLec_Periodo.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.txt_AnoLec_Periodo.Value = ""
        '
        'TextBox40
        '
        Me.TextBox40.Anchoring = CType((Telerik.Reporting.AnchoringStyles.Top Or Telerik.Reporting.AnchoringStyles.Left), Telerik.Reporting.AnchoringStyles)
    End Sub

End Class
