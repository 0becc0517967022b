Namespace Relatorios.Alunos.RelatorioEB135_RFP
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart10()
        Dim tableGroup9 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup10 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup11 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup3 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup12 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup13 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup14 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup4 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim FormattingRule4 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule5 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim FormattingRule6 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim tableGroup15 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup16 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim tableGroup17 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim group36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Dim detailTableGroup5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        Me.TextBox336.Value = "= Fields.DistribAvaliacoesPAluno2_MA1"
        Me.TextBox337.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.202614784240723R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox337.Name = "TextBox337"
        Me.TextBox337.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7967789769172668R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox337.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox337.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox337.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox337.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox337.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox337.Value = "= Fields.DistribAvaliacoesPAluno2_MA10"
        Me.TextBox338.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.00059700012207R), Telerik.Reporting.Drawing.Unit.Cm(9.904649050440639E-05R))
        Me.TextBox338.Name = "TextBox338"
        Me.TextBox338.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox338.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox338.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox338.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox338.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox338.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox338.Value = "= Fields.DistribAvaliacoesPAluno2_MA11"
        Me.TextBox339.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.80019474029541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox339.Name = "TextBox339"
        Me.TextBox339.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox339.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox339.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox339.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox339.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox339.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox339.Value = "= Fields.DistribAvaliacoesPAluno2_MA12"
        Me.TextBox340.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.59979248046875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox340.Name = "TextBox340"
        Me.TextBox340.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox340.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox340.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox340.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox340.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox340.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox340.Value = "= Fields.DistribAvaliacoesPAluno2_MA13"
        Me.TextBox341.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.400593757629395R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox341.Name = "TextBox341"
        Me.TextBox341.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox341.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox341.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox341.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox341.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox341.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox341.Value = "= Fields.DistribAvaliacoesPAluno2_MA14"
        Me.TextBox342.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.200592994689941R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox342.Name = "TextBox342"
        Me.TextBox342.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox342.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox342.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox342.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox342.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox342.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox342.Value = "= Fields.DistribAvaliacoesPAluno2_MA15"
        Me.TextBox343.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.000593185424805R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox343.Name = "TextBox343"
        Me.TextBox343.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox343.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox343.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox343.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox343.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox343.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox343.Value = "= Fields.DistribAvaliacoesPAluno2_MA16"
        Me.TextBox344.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.800592422485352R), Telerik.Reporting.Drawing.Unit.Cm(0.00010012308484874666R))
        Me.TextBox344.Name = "TextBox344"
        Me.TextBox344.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993966937065125R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox344.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox344.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox344.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox344.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox344.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox344.Value = "= Fields.DistribAvaliacoesPAluno2_MA17"
        Me.TextBox345.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.600190162658691R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox345.Name = "TextBox345"
        Me.TextBox345.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7974668741226196R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox345.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox345.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox345.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox345.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox345.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox345.Value = "=Fields.DistribAvaliacoesPAluno2_MAMedia"
        Me.TextBox346.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.190387725830078R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox346.Name = "TextBox346"
        Me.TextBox346.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox346.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox346.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox346.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox346.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox346.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox346.Value = "= Fields.DistribAvaliacoesPAluno2_MT10"
        Me.TextBox347.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(10.990387916564941R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox347.Name = "TextBox347"
        Me.TextBox347.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox347.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox347.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox347.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox347.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox347.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox347.Value = "= Fields.DistribAvaliacoesPAluno2_MT11"
        Me.TextBox348.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.790387153625488R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox348.Name = "TextBox348"
        Me.TextBox348.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox348.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox348.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox348.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox348.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox348.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox348.Value = "= Fields.DistribAvaliacoesPAluno2_MT12"
        Me.TextBox349.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox349.Name = "TextBox349"
        Me.TextBox349.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox349.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox349.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox349.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox349.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox349.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox349.Value = "= Fields.DistribAvaliacoesPAluno2_MT13"
        Me.TextBox350.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.39959716796875R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox350.Name = "TextBox350"
        Me.TextBox350.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox350.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox350.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox350.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox350.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox350.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox350.Value = "= Fields.DistribAvaliacoesPAluno2_MT14"
        Me.TextBox351.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.199197769165039R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox351.Name = "TextBox351"
        Me.TextBox351.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox351.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox351.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox351.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox351.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox351.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox351.Value = "= Fields.DistribAvaliacoesPAluno2_MT15"
        Me.TextBox352.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.998795509338379R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox352.Name = "TextBox352"
        Me.TextBox352.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7993983030319214R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox352.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox352.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox352.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox352.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox352.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox352.Value = "= Fields.DistribAvaliacoesPAluno2_MT16"
        Me.TextBox353.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.798396110534668R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox353.Name = "TextBox353"
        Me.TextBox353.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.7911881804466248R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox353.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox353.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox353.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox353.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox353.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox353.Value = "= Fields.DistribAvaliacoesPAluno2_MT17"
        Me.TextBox354.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(16.58978271484375R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.TextBox354.Name = "TextBox354"
        Me.TextBox354.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8102174997329712R), Telerik.Reporting.Drawing.Unit.Cm(0.41055455803871155R))
        Me.TextBox354.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox354.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox354.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox354.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox354.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox354.Value = "=Fields.DistribAvaliacoesPAluno2_MTMedia"
        '
        'groupFooterSection6
        '
        Me.groupFooterSection6.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection6.Name = "groupFooterSection6"
        Me.groupFooterSection6.Style.Visible = False
        '
        'groupHeaderSection6
        '
        Me.groupHeaderSection6.Height = Telerik.Reporting.Drawing.Unit.Cm(5.50040340423584R)
        Me.groupHeaderSection6.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.Table4, Me.Table5})
        Me.groupHeaderSection6.Name = "groupHeaderSection6"
        Me.groupHeaderSection6.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox181
        '
        Me.TextBox181.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0.5004006028175354R))
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.5190736055374146R))
        Me.TextBox181.Style.Color = System.Drawing.Color.Navy
        Me.TextBox181.Style.Font.Bold = True
        Me.TextBox181.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox181.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox181.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox181.Value = "QUADRO 5a e 5b - Análise estatística da turma (*)"
        '
        'Table4
        '
        Me.Table4.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnalisesEstatisticaTurma5a"))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(3.351388454437256R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4463884830474854R)))
        Me.Table4.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4463884830474854R)))
        Me.Table4.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5457977056503296R)))
        Me.Table4.Body.SetCellContent(0, 0, Me.TextBox183)
        Me.Table4.Body.SetCellContent(0, 1, Me.TextBox185)
        Me.Table4.Body.SetCellContent(0, 2, Me.TextBox187)
        tableGroup9.Name = "tableGroup9"
        tableGroup9.ReportItem = Me.TextBox182
        tableGroup10.Name = "tableGroup10"
        tableGroup10.ReportItem = Me.TextBox184
        tableGroup11.Name = "tableGroup11"
        tableGroup11.ReportItem = Me.TextBox186
        Me.Table4.ColumnGroups.Add(tableGroup9)
        Me.Table4.ColumnGroups.Add(tableGroup10)
        Me.Table4.ColumnGroups.Add(tableGroup11)
        Me.Table4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox183, Me.TextBox185, Me.TextBox187, Me.TextBox182, Me.TextBox184, Me.TextBox186})
        Me.Table4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.320624589920044R), Telerik.Reporting.Drawing.Unit.Cm(1.3004050254821777R))
        Me.Table4.Name = "Table4"
        detailTableGroup3.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup3.Name = "detailTableGroup3"
        Me.Table4.RowGroups.Add(detailTableGroup3)
        Me.Table4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(6.244166374206543R), Telerik.Reporting.Drawing.Unit.Cm(1.4190737009048462R))
        '
        'TextBox183
        '
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.351388931274414R), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104R))
        Me.TextBox183.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.TextBox183.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox183.Style.Color = System.Drawing.Color.Gray
        Me.TextBox183.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox183.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox183.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox183.Value = "=Fields.Descritor"
        '
        'TextBox185
        '
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table4"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule3.Style.BorderColor.Top = System.Drawing.Color.Silver
        FormattingRule3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775R), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104R))
        Me.TextBox185.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox185.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox185.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox185.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox185.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox185.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox185.Value = "=Fields.Turma"
        '
        'TextBox187
        '
        Me.TextBox187.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule3})
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.446388602256775R), Telerik.Reporting.Drawing.Unit.Cm(0.54579758644104R))
        Me.TextBox187.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderColor.Top = System.Drawing.Color.Silver
        Me.TextBox187.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox187.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox187.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox187.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox187.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox187.Value = "=Fields.Ano"
        '
        'Table5
        '
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnalisesEstatisticaTurma5b"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4816666841506958R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5414930582046509R)))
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
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.320624589920044R), Telerik.Reporting.Drawing.Unit.Cm(3.3008060455322266R))
        Me.Table5.Name = "Table5"
        detailTableGroup4.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup4.Name = "detailTableGroup4"
        Me.Table5.RowGroups.Add(detailTableGroup4)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.445000171661377R), Telerik.Reporting.Drawing.Unit.Cm(1.553934931755066R))
        Me.Table5.StyleName = ""
        '
        'TextBox189
        '
        FormattingRule4.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule4.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        FormattingRule4.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule4})
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957R))
        Me.TextBox189.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox189.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox189.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox189.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox189.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox189.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox189.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox189.Value = "=Fields.NumNegativas"
        '
        'TextBox191
        '
        FormattingRule5.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule5.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        FormattingRule5.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule5})
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957R))
        Me.TextBox191.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox191.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox191.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox191.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox191.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox191.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox191.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox191.Value = "=Fields.NumAlunos"
        '
        'TextBox193
        '
        FormattingRule6.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table5"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule6.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        FormattingRule6.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule6})
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4816668033599854R), Telerik.Reporting.Drawing.Unit.Cm(0.5414931178092957R))
        Me.TextBox193.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox193.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox193.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox193.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Dotted
        Me.TextBox193.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox193.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox193.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox193.Value = "=Fields.PercentagemAlunos"
        '
        'groupFooterSection7
        '
        Me.groupFooterSection7.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection7.Name = "groupFooterSection7"
        Me.groupFooterSection7.Style.Visible = False
        '
        'groupHeaderSection7
        '
        Me.groupHeaderSection7.Height = Telerik.Reporting.Drawing.Unit.Cm(10.611906051635742R)
        Me.groupHeaderSection7.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox194, Me.Table6, Me.TextBox201, Me.Panel12, Me.Panel13, Me.Table7, Me.TextBox220, Me.TextBox233, Me.Table8, Me.Panel14})
        Me.groupHeaderSection7.Name = "groupHeaderSection7"
        Me.groupHeaderSection7.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox194
        '
        Me.TextBox194.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645823173224926R), Telerik.Reporting.Drawing.Unit.Cm(0.20040442049503326R))
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.399900436401367R), Telerik.Reporting.Drawing.Unit.Cm(0.9997951984405518R))
        Me.TextBox194.Style.Color = System.Drawing.Color.Navy
        Me.TextBox194.Style.Font.Bold = True
        Me.TextBox194.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox194.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox194.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox194.Value = "QUADRO 6a, 6b e 6c - Distribuição da avaliação dos alunos em função do nivel habil" & "itacional dos pais e encarregados de educação  "
        '
        'Table6
        '
        Me.Table6.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacaoAlunosMaiorNivel"))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(5.297547817230225R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4999996423721313R)))
        Me.Table6.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5909026861190796R)))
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
        Me.Table6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(3.2883834838867188R), Telerik.Reporting.Drawing.Unit.Cm(2.0772857666015625R))
        Me.Table6.Name = "Table6"
        detailTableGroup5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup5.Name = "detailTableGroup5"
        Me.Table6.RowGroups.Add(detailTableGroup5)
        Me.Table6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.79754638671875R), Telerik.Reporting.Drawing.Unit.Cm(1.4111111164093018R))
    End Sub

End Class
End Namespace
