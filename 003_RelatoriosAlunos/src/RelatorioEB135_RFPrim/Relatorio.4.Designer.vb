Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart10()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule19 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule20 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule21 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim formattingRule22 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule23 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        '--
        '-- TextBox336
        '-- 
        Me.TextBox336.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox336.Value = "= Fields.DistribAvaliacoesPAluno2_MA1"
        '-- 
        '-- TextBox337
        '-- 
        Me.TextBox337.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.202614784240723), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7967789769172668), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox337.Value = "= Fields.DistribAvaliacoesPAluno2_MA10"
        '-- 
        '-- TextBox338
        '-- 
        Me.TextBox338.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.00059700012207), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05))
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox338.Value = "= Fields.DistribAvaliacoesPAluno2_MA11"
        '-- 
        '-- TextBox339
        '-- 
        Me.TextBox339.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.80019474029541), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox339.Value = "= Fields.DistribAvaliacoesPAluno2_MA12"
        '-- 
        '-- TextBox340
        '-- 
        Me.TextBox340.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.59979248046875), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox340.Value = "= Fields.DistribAvaliacoesPAluno2_MA13"
        '-- 
        '-- TextBox341
        '-- 
        Me.TextBox341.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.400593757629395), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox341.Value = "= Fields.DistribAvaliacoesPAluno2_MA14"
        '-- 
        '-- TextBox342
        '-- 
        Me.TextBox342.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200592994689941), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox342.Value = "= Fields.DistribAvaliacoesPAluno2_MA15"
        '-- 
        '-- TextBox343
        '-- 
        Me.TextBox343.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.000593185424805), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox343.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox343.Value = "= Fields.DistribAvaliacoesPAluno2_MA16"
        '-- 
        '-- TextBox344
        '-- 
        Me.TextBox344.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800592422485352), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666))
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993966937065125), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox344.Value = "= Fields.DistribAvaliacoesPAluno2_MA17"
        '-- 
        '-- TextBox345
        '-- 
        Me.TextBox345.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.600190162658691), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7974668741226196), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox345.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox345.Value = "=Fields.DistribAvaliacoesPAluno2_MAMedia"
        '-- 
        '-- TextBox346
        '-- 
        Me.TextBox346.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.190387725830078), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox346.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox346.Value = "= Fields.DistribAvaliacoesPAluno2_MT10"
        '-- 
        '-- TextBox347
        '-- 
        Me.TextBox347.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.990387916564941), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox347.Value = "= Fields.DistribAvaliacoesPAluno2_MT11"
        '-- 
        '-- TextBox348
        '-- 
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.790387153625488), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox348.Value = "= Fields.DistribAvaliacoesPAluno2_MT12"
        '-- 
        '-- TextBox349
        '-- 
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox349.Value = "= Fields.DistribAvaliacoesPAluno2_MT13"
        '-- 
        '-- TextBox350
        '-- 
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.39959716796875), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox350.Value = "= Fields.DistribAvaliacoesPAluno2_MT14"
        '-- 
        '-- TextBox351
        '-- 
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199197769165039), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox351.Value = "= Fields.DistribAvaliacoesPAluno2_MT15"
        '-- 
        '-- TextBox352
        '-- 
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.998795509338379), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox352.Value = "= Fields.DistribAvaliacoesPAluno2_MT16"
        '-- 
        '-- TextBox353
        '-- 
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.798396110534668), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7911881804466248), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox353.Value = "= Fields.DistribAvaliacoesPAluno2_MT17"
        '-- 
        '-- TextBox354
        '-- 
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.58978271484375), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8102174997329712), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155))
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox354.Value = "=Fields.DistribAvaliacoesPAluno2_MTMedia"
        '-- 
        '-- groupFooterSection6
        '-- 
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection6.Name = "groupFooterSection6"
        Me.groupFooterSection6.Style.Visible = False
        '-- 
        '-- groupHeaderSection6
        '-- 
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(3.399998664855957)
        Me.groupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.Table5})
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        Me.groupHeaderSection6.PageBreak = Telerik.Reporting.PageBreak.After
        '-- 
        '-- TextBox181
        '-- 
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5004006028175354))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.0R), Telerik.Reporting.Drawing.Unit.Cm(0.5190736055374146))
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Bold = True
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox181.Value = "QUADRO 5 - Análise estatística da turma (apenas níevis e menções oficiais)"
        '-- 
        '-- Table5
        '-- 
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnalisesEstatisticaTurma5b"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5414930582046509)))
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox189)
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox191)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox193)
        tableGroup12.Name = "tableGroup12"
        tableGroup12.ReportItem = Me.TextBox188
        tableGroup13.Name = "tableGroup13"
        tableGroup13.ReportItem = Me.TextBox190
        tableGroup14.Name = "tableGroup14"
        tableGroup14.ReportItem = Me.TextBox192
        Me.Table5.ColumnGroups.Add(tableGroup12)
        Me.Table5.ColumnGroups.Add(tableGroup13)
        Me.Table5.ColumnGroups.Add(tableGroup14)
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox189, Me.TextBox191, Me.TextBox193, Me.TextBox188, Me.TextBox190, Me.TextBox192})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.1668734550476074), Telerik.Reporting.Drawing.Unit.Cm(1.3999985456466675))
        Me.Table5.Name = "Table5"
        detailTableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup4.Name = "detailTableGroup4"
        Me.Table5.RowGroups.Add(detailTableGroup4)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.445000171661377), Telerik.Reporting.Drawing.Unit.Cm(1.553934931755066))
        Me.Table5.StyleName = ""
        '-- 
        '-- TextBox189
        '-- 
        formattingRule19.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule19.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule19.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule19})
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox189.Value = "=Fields.NumNegativas"
        '-- 
        '-- TextBox191
        '-- 
        formattingRule20.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule20.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule20.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule20})
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox191.Value = "=Fields.NumAlunos"
        '-- 
        '-- TextBox193
        '-- 
        formattingRule21.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule21.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule21.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule21})
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957))
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox193.Value = "=Fields.PercentagemAlunos"
        '-- 
        '-- groupFooterSection7
        '-- 
        Me.groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupFooterSection7.Style.Visible = False
        '-- 
        '-- groupHeaderSection7
        '-- 
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(10.611906051635742)
        Me.groupHeaderSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox194, Me.Table6, Me.TextBox201, Me.Panel12, Me.Panel13, Me.Table7, Me.TextBox220, Me.TextBox233, Me.Table8, Me.Panel14})
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupHeaderSection7.PageBreak = Telerik.Reporting.PageBreak.After
        '-- 
        '-- TextBox194
        '-- 
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645823173224926), Telerik.Reporting.Drawing.Unit.Cm(0.20040442049503326))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.399900436401367), Telerik.Reporting.Drawing.Unit.Cm(0.9997951984405518))
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Bold = True
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox194.Value = "QUADRO 6a, 6b e 6c - Distribuição da avaliação dos alunos em função do nivel hab" & _
    "ilitacional dos pais e encarregados de educação  "
        '-- 
        '-- Table6
        '-- 
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacaoAlunosMaiorNivel"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5909026861190796)))
        Me.Table6.Body.SetCellContent(0, 0, Me.TextBox196)
        Me.Table6.Body.SetCellContent(0, 1, Me.TextBox198)
        Me.Table6.Body.SetCellContent(0, 2, Me.TextBox200)
        Me.Table6.Body.SetCellContent(0, 3, Me.TextBox203)
        Me.Table6.Body.SetCellContent(0, 4, Me.TextBox205)
        Me.Table6.Body.SetCellContent(0, 5, Me.TextBox207)
        tableGroup15.Name = "tableGroup15"
        tableGroup15.ReportItem = Me.TextBox195
        tableGroup16.Name = "tableGroup16"
        tableGroup16.ReportItem = Me.TextBox197
        tableGroup17.Name = "tableGroup17"
        tableGroup17.ReportItem = Me.TextBox199
        group34.Name = "group34"
        group34.ReportItem = Me.TextBox202
        group35.Name = "group35"
        group35.ReportItem = Me.TextBox204
        group36.Name = "group36"
        group36.ReportItem = Me.TextBox206
        Me.Table6.ColumnGroups.Add(tableGroup15)
        Me.Table6.ColumnGroups.Add(tableGroup16)
        Me.Table6.ColumnGroups.Add(tableGroup17)
        Me.Table6.ColumnGroups.Add(group34)
        Me.Table6.ColumnGroups.Add(group35)
        Me.Table6.ColumnGroups.Add(group36)
        Me.Table6.ColumnHeadersPrintOnEveryPage = True
        Me.Table6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox196, Me.TextBox198, Me.TextBox200, Me.TextBox203, Me.TextBox205, Me.TextBox207, Me.TextBox195, Me.TextBox197, Me.TextBox199, Me.TextBox202, Me.TextBox204, Me.TextBox206})
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188), Telerik.Reporting.Drawing.Unit.Cm(2.0772857666015625))
        Me.Table6.Name = "Table6"
        detailTableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup5.Name = "detailTableGroup5"
        Me.Table6.RowGroups.Add(detailTableGroup5)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.79754638671875), Telerik.Reporting.Drawing.Unit.Cm(1.4111111164093018))
        '-- 
        '-- TextBox196
        '-- 
        formattingRule22.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table6"") % 2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule22.Style.Color = System.Drawing.Color.Navy
        formattingRule23.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table6"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule23.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        formattingRule23.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox196.Name = "TextBox196"
        Me.TextBox196.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(5.29754638671875), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox196.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox196.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox196.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox196.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox196.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox196.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox196.Value = "=Fields.Habilitacao"
        '-- 
        '-- TextBox198
        '-- 
        Me.TextBox198.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox198.Name = "TextBox198"
        Me.TextBox198.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox198.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox198.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox198.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox198.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox198.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox198.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox198.Value = "=Fields.TotalTurma"
        '-- 
        '-- TextBox200
        '-- 
        Me.TextBox200.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox200.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox200.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox200.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox200.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox200.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox200.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox200.Value = "=Fields.TotalAno"
        '-- 
        '-- TextBox203
        '-- 
        Me.TextBox203.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox203.Name = "TextBox203"
        Me.TextBox203.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox203.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox203.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox203.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox203.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox203.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox203.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox203.StyleName = ""
        Me.TextBox203.Value = "=Fields.MediaTurma"
        '-- 
        '-- TextBox205
        '-- 
        Me.TextBox205.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox205.Name = "TextBox205"
        Me.TextBox205.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5000001192092896), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox205.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox205.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox205.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox205.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox205.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox205.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox205.StyleName = ""
        Me.TextBox205.Value = "=Fields.MediaAno"
        '-- 
        '-- TextBox207
        '-- 
        Me.TextBox207.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule22, formattingRule23})
        Me.TextBox207.Name = "TextBox207"
        Me.TextBox207.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.5), Telerik.Reporting.Drawing.Unit.Cm(0.5909027457237244))
        Me.TextBox207.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox207.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox207.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox207.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox207.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox207.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Bottom
        Me.TextBox207.StyleName = ""
        Me.TextBox207.Value = "=Fields.Desvio"
        '-- 
        '-- TextBox201
        '-- 
        Me.TextBox201.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188), Telerik.Reporting.Drawing.Unit.Cm(1.7314494848251343))
        Me.TextBox201.Name = "TextBox201"
        Me.TextBox201.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.599999904632568), Telerik.Reporting.Drawing.Unit.Cm(0.2999989092350006))
        Me.TextBox201.Style.Color = System.Drawing.Color.Navy
        Me.TextBox201.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox201.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox201.Value = "Maior nivel habilitacional dos pais"
        '-- 
        '-- Panel12
        '-- 
        Me.Panel12.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox208})
        Me.Panel12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188), Telerik.Reporting.Drawing.Unit.Cm(3.4885997772216797))
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.800002098083496), Telerik.Reporting.Drawing.Unit.Cm(0.49999961256980896))
    End Sub
End Class
End Namespace
