Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    #Region "Windows Forms Designer generated code"

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart12()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup18 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup19 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup6 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox247.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox247.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox247.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox247.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox247.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox247.Value = "= Fields.DistribAvaliacaoAlunosNivelEncarregado_TotalAno"
        '
        'TextBox248
        '
        Me.TextBox248.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox248.Name = "TextBox248"
        Me.TextBox248.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox248.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox248.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox248.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox248.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox248.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox248.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox248.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox248.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox248.Value = " "
        '
        'TextBox249
        '
        Me.TextBox249.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox249.Name = "TextBox249"
        Me.TextBox249.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox249.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox249.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox249.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox249.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox249.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox249.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox249.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox249.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox249.Value = " "
        '
        'TextBox250
        '
        Me.TextBox250.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297748565673828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox250.Name = "TextBox250"
        Me.TextBox250.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.498494267463684R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox250.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox250.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox250.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox250.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox250.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox250.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox250.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox250.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox250.Value = " "
        '
        'TextBox251
        '
        Me.TextBox251.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox251.Name = "TextBox251"
        Me.TextBox251.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547340393066R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox251.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox251.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox251.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.TextBox251.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox251.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox251.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox251.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox251.Value = "Global"
        '
        'groupFooterSection8
        '
        Me.groupFooterSection8.Height = Telerik.Reporting.Drawing.Unit.Mm(0.0R)
        Me.groupFooterSection8.Name = "groupFooterSection8"
        Me.groupFooterSection8.Style.Visible = False
        '
        'groupHeaderSection8
        '
        Me.groupHeaderSection8.Height = Telerik.Reporting.Drawing.Unit.Cm(3.8004093170166016R)
        Me.groupHeaderSection8.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox253, Me.Panel15, Me.Table9})
        Me.groupHeaderSection8.Name = "groupHeaderSection8"
        Me.groupHeaderSection8.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox253
        '
        Me.TextBox253.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645823173224926R), Telerik.Reporting.Drawing.Unit.Cm(0.5884912014007568R))
        Me.TextBox253.Name = "TextBox253"
        Me.TextBox253.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox253.Style.Color = System.Drawing.Color.Navy
        Me.TextBox253.Style.Font.Bold = True
        Me.TextBox253.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox253.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox253.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox253.Value = "QUADRO 7 - Distribuição da avaliação dos alunos em função do género (*)habilitaci" & _
    "onal dos pais (*)"
        '
        'Panel15
        '
        Me.Panel15.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox254, Me.TextBox255, Me.TextBox256, Me.TextBox257, Me.TextBox258, Me.TextBox259})
        Me.Panel15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.3619251251220703R), Telerik.Reporting.Drawing.Unit.Cm(2.9554734230041504R))
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.819064140319824R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.Panel15.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'TextBox254
        '
        Me.TextBox254.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2977471351623535R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox254.Name = "TextBox254"
        Me.TextBox254.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox254.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox254.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox254.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox254.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox254.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox254.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox254.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalTurma"
        '
        'TextBox255
        '
        Me.TextBox255.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox255.Name = "TextBox255"
        Me.TextBox255.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox255.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox255.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox255.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox255.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox255.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox255.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox255.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalAno"
        '
        'TextBox256
        '
        Me.TextBox256.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox256.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox256.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox256.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox256.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox256.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox256.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox256.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox256.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaTurma"
        '
        'TextBox257
        '
        Me.TextBox257.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox257.Name = "TextBox257"
        Me.TextBox257.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox257.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox257.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox257.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox257.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox257.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox257.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox257.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox257.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaAno"
        '
        'TextBox258
        '
        Me.TextBox258.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297748565673828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox258.Name = "TextBox258"
        Me.TextBox258.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5093140602111816R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox258.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox258.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox258.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox258.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox258.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox258.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox258.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox258.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoGenero_Desvio"
        '
        'TextBox259
        '
        Me.TextBox259.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox259.Name = "TextBox259"
        Me.TextBox259.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547340393066R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox259.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox259.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox259.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.TextBox259.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox259.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox259.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox259.Value = "Global"
        '
        'Table9
        '
        Me.Table9.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacaoAlunosEmfuncaoDoGenero"))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table9.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table9.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5909026861190796R)))
        Me.Table9.Body.SetCellContent(0, 0, Me.TextBox239)
        Me.Table9.Body.SetCellContent(0, 1, Me.TextBox260)
        Me.Table9.Body.SetCellContent(0, 2, Me.TextBox261)
        Me.Table9.Body.SetCellContent(0, 3, Me.TextBox262)
        Me.Table9.Body.SetCellContent(0, 4, Me.TextBox263)
        Me.Table9.Body.SetCellContent(0, 5, Me.TextBox264)
        tableGroup15.Name = "tableGroup15"
        tableGroup15.ReportItem = Me.TextBox266
        tableGroup16.Name = "tableGroup16"
        tableGroup16.ReportItem = Me.TextBox267
        tableGroup17.Name = "tableGroup17"
        tableGroup17.ReportItem = Me.TextBox268
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox269
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox270
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox271
        Me.Table9.ColumnGroups.Add(tableGroup15)
        Me.Table9.ColumnGroups.Add(tableGroup16)
        Me.Table9.ColumnGroups.Add(tableGroup17)
        Me.Table9.ColumnGroups.Add(group34)
        Me.Table9.ColumnGroups.Add(group35)
        Me.Table9.ColumnGroups.Add(group36)
        Me.Table9.ColumnHeadersPrintOnEveryPage = True
        Me.Table9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox239, Me.TextBox260, Me.TextBox261, Me.TextBox262, Me.TextBox263, Me.TextBox264, Me.TextBox266, Me.TextBox267, Me.TextBox268, Me.TextBox269, Me.TextBox270, Me.TextBox271})
        Me.Table9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.361924886703491R), Telerik.Reporting.Drawing.Unit.Cm(1.5441644191741943R))
        Me.Table9.Name = "Table9"
        detailTableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup5.Name = "detailTableGroup5"
        Me.Table9.RowGroups.Add(detailTableGroup5)
        Me.Table9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.79754638671875R), Telerik.Reporting.Drawing.Unit.Cm(1.4111111164093018R))
        '
        'formattingRule5
        '
        formattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table9"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule5.Style.Color = System.Drawing.Color.Navy
        '
        'formattingRule6
        '
        formattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table9"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule6.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        '
        'TextBox239
        '
        Me.TextBox239.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox239.Name = "TextBox239"
        Me.TextBox239.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.29754638671875R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox239.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox239.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox239.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox239.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox239.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox239.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox239.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox239.Value = "=Fields.Habilitacao"
        '
        'TextBox260
        '
        Me.TextBox260.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox260.Name = "TextBox260"
        Me.TextBox260.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox260.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox260.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox260.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox260.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox260.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox260.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox260.Value = "=Fields.TotalTurma"
        '
        'TextBox261
        '
        Me.TextBox261.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox261.Name = "TextBox261"
        Me.TextBox261.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox261.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox261.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox261.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox261.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox261.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox261.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox261.Value = "=Fields.TotalAno"
        '
        'TextBox262
        '
        Me.TextBox262.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox262.Name = "TextBox262"
        Me.TextBox262.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox262.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox262.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox262.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox262.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox262.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox262.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox262.StyleName = ""
        Me.TextBox262.Value = "=Fields.MediaTurma"
        '
        'TextBox263
        '
        Me.TextBox263.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox263.Name = "TextBox263"
        Me.TextBox263.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox263.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox263.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox263.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox263.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox263.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox263.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox263.StyleName = ""
        Me.TextBox263.Value = "=Fields.MediaAno"
        '
        'TextBox264
        '
        Me.TextBox264.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule5, formattingRule6})
        Me.TextBox264.Name = "TextBox264"
        Me.TextBox264.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244R))
        Me.TextBox264.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox264.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox264.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox264.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox264.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox264.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox264.StyleName = ""
        Me.TextBox264.Value = "=Fields.Desvio"
        '
        'groupFooterSection9
        '
        Me.groupFooterSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.groupFooterSection9.KeepTogether = True
        Me.groupFooterSection9.Name = "groupFooterSection9"
        Me.groupFooterSection9.Style.Visible = False
        '
        'groupHeaderSection9
        '
        Me.groupHeaderSection9.Height = Telerik.Reporting.Drawing.Unit.Cm(4.288086891174316R)
        Me.groupHeaderSection9.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox272, Me.Panel16, Me.Table10, Me.TextBox273})
        Me.groupHeaderSection9.Name = "groupHeaderSection9"
        '
        'TextBox272
        '
        Me.TextBox272.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5899999737739563R))
        Me.TextBox272.Name = "TextBox272"
        Me.TextBox272.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(11.28156852722168R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox272.Style.Color = System.Drawing.Color.Navy
        Me.TextBox272.Style.Font.Bold = True
        Me.TextBox272.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox272.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox272.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox272.Value = "QUADRO 8 - Distribuição da avaliação dos alunos em função do eacalão ASE (*)"
        '
        'Panel16
        '
        Me.Panel16.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox279, Me.TextBox274, Me.TextBox275, Me.TextBox276, Me.TextBox277, Me.TextBox278})
        Me.Panel16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1699225902557373R), Telerik.Reporting.Drawing.Unit.Cm(2.788085460662842R))
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.807161331176758R), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896R))
        Me.Panel16.Style.BorderWidth.Top = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        '
        'TextBox279
        '
        Me.TextBox279.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox279.Name = "TextBox279"
        Me.TextBox279.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.297547340393066R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox279.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox279.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox279.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox279.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox279.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox279.Value = "Global"
        '
        'TextBox274
        '
        Me.TextBox274.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.2977471351623535R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox274.Name = "TextBox274"
        Me.TextBox274.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4998000860214233R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox274.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox274.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox274.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox274.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox274.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox274.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalTurma"
        '
        'TextBox275
        '
        Me.TextBox275.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(6.799999713897705R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox275.Name = "TextBox275"
        Me.TextBox275.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox275.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox275.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox275.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox275.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox275.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox275.Value = "= Fields.DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalAno"
        '
        'TextBox276
        '
        Me.TextBox276.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.299999237060547R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox276.Name = "TextBox276"
        Me.TextBox276.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox276.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox276.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox276.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox276.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox276.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox276.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox276.Value = " "
        '
        'TextBox277
        '
        Me.TextBox277.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.80000114440918R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox277.Name = "TextBox277"
        Me.TextBox277.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4975473880767822R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox277.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox277.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox277.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox277.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox277.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox277.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox277.Value = " "
        '
        'TextBox278
        '
        Me.TextBox278.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.297748565673828R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox278.Name = "TextBox278"
        Me.TextBox278.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5022505521774292R), Telerik.Reporting.Drawing.Unit.Cm(0.49990057945251465R))
        Me.TextBox278.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox278.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox278.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox278.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox278.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox278.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox278.Value = " "
        '
        'Table10
        '
        Me.Table10.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacaoAlunosEmfuncaoDoEscalao"))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table10.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table10.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5909026861190796R)))
        Me.Table10.Body.SetCellContent(0, 0, Me.TextBox265)
        Me.Table10.Body.SetCellContent(0, 1, Me.TextBox280)
        Me.Table10.Body.SetCellContent(0, 2, Me.TextBox281)
        Me.Table10.Body.SetCellContent(0, 3, Me.TextBox282)
        Me.Table10.Body.SetCellContent(0, 4, Me.TextBox283)
        Me.Table10.Body.SetCellContent(0, 5, Me.TextBox284)
        tableGroup18.Name = "tableGroup15"
        tableGroup18.ReportItem = Me.TextBox286
        tableGroup19.Name = "tableGroup16"
        tableGroup19.ReportItem = Me.TextBox287
        tableGroup20.Name = "tableGroup17"
        tableGroup20.ReportItem = Me.TextBox288
        tableGroup21.Name = "group34"
        tableGroup21.ReportItem = Me.TextBox289
        tableGroup22.Name = "group35"
        tableGroup22.ReportItem = Me.TextBox290
        tableGroup23.Name = "group36"
        tableGroup23.ReportItem = Me.TextBox291
        Me.Table10.ColumnGroups.Add(tableGroup18)
        Me.Table10.ColumnGroups.Add(tableGroup19)
        Me.Table10.ColumnGroups.Add(tableGroup20)
        Me.Table10.ColumnGroups.Add(tableGroup21)
        Me.Table10.ColumnGroups.Add(tableGroup22)
        Me.Table10.ColumnGroups.Add(tableGroup23)
        Me.Table10.ColumnHeadersPrintOnEveryPage = True
        Me.Table10.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox265, Me.TextBox280, Me.TextBox281, Me.TextBox282, Me.TextBox283, Me.TextBox284, Me.TextBox286, Me.TextBox287, Me.TextBox288, Me.TextBox289, Me.TextBox290, Me.TextBox291})
        Me.Table10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.172374725341797R), Telerik.Reporting.Drawing.Unit.Cm(1.3767715692520142R))
        Me.Table10.Name = "Table10"
        detailTableGroup6.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup6.Name = "detailTableGroup5"
        Me.Table10.RowGroups.Add(detailTableGroup6)
        Me.Table10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.79754638671875R), Telerik.Reporting.Drawing.Unit.Cm(1.4111111164093018R))
    End Sub

#End Region

End Class
End Namespace
