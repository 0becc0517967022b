Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.SEC007_SemASESemRep
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Private Sub InitializeComponentPart4()
        'Bloco do Componente TextBox84
        Me.TextBox84.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
        Me.TextBox84.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox84.StyleName = ""
        Me.TextBox84.Value = "=Fields.Disc28"
        'Bloco do Componente TextBox86
        Dim FormattingRule107 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule107.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule107.StopIfTrue = True
        FormattingRule107.Style.Color = System.Drawing.Color.Navy
        FormattingRule107.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule107})
        Me.TextBox86.KeepTogether = False
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1839998960494995R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox86.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox86.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox86.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox86.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox86.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox86.StyleName = ""
        Me.TextBox86.Value = "=Fields.Num_Proc"
        Dim FormattingRule108 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule108.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule108.StopIfTrue = True
        FormattingRule108.Style.Color = System.Drawing.Color.Navy
        FormattingRule108.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox90.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule108})
        Me.TextBox90.KeepTogether = False
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.4037089347839355R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox90.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox90.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox90.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox90.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox90.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox90.Value = "= Fields.Num_Matric"
        Dim FormattingRule109 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule109.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        FormattingRule109.StopIfTrue = True
        FormattingRule109.Style.Color = System.Drawing.Color.Navy
        FormattingRule109.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule109})
        Me.TextBox91.KeepTogether = False
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(8.166707992553711R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox91.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox91.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox91.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox91.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox91.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox91.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox91.Value = "= Fields.Nome"
        'Bloco do Componente TextBox172
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox172.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox172.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox172.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox172.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox172.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox172.StyleName = ""
        'Bloco do Componente TextBox178
        Me.TextBox178.Name = "TextBox178"
        Me.TextBox178.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.49957892298698425R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox178.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox178.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox178.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox178.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox178.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox178.StyleName = ""
        'Bloco do Componente Table5
        Me.Table5.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(17.215002059936523R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(78.49498748779297R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.189991474151611R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999996662139893R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.99999475479126R)))
        Me.Table5.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.575416564941406R)))
        Me.Table5.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.0R)))
        Me.Table5.Body.SetCellContent(0, 1, Me.TextBox181)
        Me.Table5.Body.SetCellContent(0, 2, Me.TextBox182)
        Me.Table5.Body.SetCellContent(0, 3, Me.TextBox183)
        Me.Table5.Body.SetCellContent(0, 4, Me.TextBox184)
        Me.Table5.Body.SetCellContent(0, 6, Me.TextBox185)
        Me.Table5.Body.SetCellContent(0, 5, Me.TextBox186)
        Me.Table5.Body.SetCellContent(0, 7, Me.TextBox187)
        Me.Table5.Body.SetCellContent(0, 8, Me.TextBox188)
        Me.Table5.Body.SetCellContent(0, 10, Me.TextBox189)
        Me.Table5.Body.SetCellContent(0, 9, Me.TextBox190)
        Me.Table5.Body.SetCellContent(0, 11, Me.TextBox191)
        Me.Table5.Body.SetCellContent(0, 12, Me.TextBox192)
        Me.Table5.Body.SetCellContent(0, 13, Me.TextBox193)
        Me.Table5.Body.SetCellContent(0, 15, Me.TextBox194)
        Me.Table5.Body.SetCellContent(0, 14, Me.TextBox195)
        Me.Table5.Body.SetCellContent(0, 0, Me.TextBox200)
        Me.Table5.Body.SetCellContent(0, 16, Me.TextBox145)
        Me.Table5.Body.SetCellContent(0, 17, Me.TextBox151)
        Me.Table5.Body.SetCellContent(0, 18, Me.TextBox160)
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group17", .ReportItem = Me.TextBox201})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.TextBox202})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.txtMediaIdade1})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.TextBox221})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group1", .ReportItem = Me.TextBox204})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group3", .ReportItem = Me.TextBox206})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group2", .ReportItem = Me.TextBox207})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group4", .ReportItem = Me.TextBox208})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group5", .ReportItem = Me.TextBox209})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group7", .ReportItem = Me.TextBox210})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group6", .ReportItem = Me.TextBox211})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group8", .ReportItem = Me.TextBox212})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group9", .ReportItem = Me.TextBox213})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group10", .ReportItem = Me.TextBox214})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group12", .ReportItem = Me.TextBox215})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group11", .ReportItem = Me.TextBox216})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group13", .ReportItem = Me.TextBox144})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group16", .ReportItem = Me.TextBox150})
        Me.Table5.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group20", .ReportItem = Me.TextBox159})
        Me.Table5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox181, Me.TextBox182, Me.TextBox183, Me.TextBox184, Me.TextBox185, Me.TextBox186, Me.TextBox187, Me.TextBox188, Me.TextBox189, Me.TextBox190, Me.TextBox191, Me.TextBox192, Me.TextBox193, Me.TextBox194, Me.TextBox195, Me.TextBox200, Me.TextBox145, Me.TextBox151, Me.TextBox160, Me.TextBox201, Me.TextBox202, Me.txtMediaIdade1, Me.TextBox221, Me.TextBox204, Me.TextBox206, Me.TextBox207, Me.TextBox208, Me.TextBox209, Me.TextBox210, Me.TextBox211, Me.TextBox212, Me.TextBox213, Me.TextBox214, Me.TextBox215, Me.TextBox216, Me.TextBox144, Me.TextBox150, Me.TextBox159})
        Me.Table5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.Table5.Name = "Table5"
        Dim TableGroupDetalheTable5 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        TableGroupDetalheTable5.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroupDetalheTable5.Name = "DetailGroup"
        Me.Table5.RowGroups.Add(TableGroupDetalheTable5)
        Me.Table5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.475341796875R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.Table5.Style.Color = System.Drawing.Color.Gray
        Me.Table5.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Table5.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        'Bloco do Componente TextBox181
        Me.TextBox181.Name = "TextBox181"
        Me.TextBox181.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(7.849499702453613R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        'Bloco do Componente TextBox182
        Me.TextBox182.Name = "TextBox182"
        Me.TextBox182.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.718999981880188R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox182.Value = ""
        'Bloco do Componente TextBox183
        Me.TextBox183.Name = "TextBox183"
        Me.TextBox183.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        'Bloco do Componente TextBox184
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox184.StyleName = ""
        'Bloco do Componente TextBox185
        Me.TextBox185.Name = "TextBox185"
        Me.TextBox185.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox185.StyleName = ""
        'Bloco do Componente TextBox186
        Me.TextBox186.Name = "TextBox186"
        Me.TextBox186.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox186.StyleName = ""
        'Bloco do Componente TextBox187
        Me.TextBox187.Name = "TextBox187"
        Me.TextBox187.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox187.StyleName = ""
        'Bloco do Componente TextBox188
        Me.TextBox188.Name = "TextBox188"
        Me.TextBox188.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox188.StyleName = ""
        'Bloco do Componente TextBox189
        Me.TextBox189.Name = "TextBox189"
        Me.TextBox189.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox189.StyleName = ""
        'Bloco do Componente TextBox190
        Me.TextBox190.Name = "TextBox190"
        Me.TextBox190.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox190.StyleName = ""
        'Bloco do Componente TextBox191
        Me.TextBox191.Name = "TextBox191"
        Me.TextBox191.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox191.StyleName = ""
        'Bloco do Componente TextBox192
        Me.TextBox192.Name = "TextBox192"
        Me.TextBox192.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox192.StyleName = ""
        'Bloco do Componente TextBox193
        Me.TextBox193.Name = "TextBox193"
        Me.TextBox193.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox193.StyleName = ""
        'Bloco do Componente TextBox194
        Me.TextBox194.Name = "TextBox194"
        Me.TextBox194.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000000596046448R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox194.StyleName = ""
        'Bloco do Componente TextBox195
        Me.TextBox195.Name = "TextBox195"
        Me.TextBox195.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox195.StyleName = ""
        'Bloco do Componente TextBox200
        Me.TextBox200.Name = "TextBox200"
        Me.TextBox200.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7215001583099365R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox200.StyleName = ""
        'Bloco do Componente TextBox145
        Me.TextBox145.Name = "TextBox145"
        Me.TextBox145.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox145.StyleName = ""
        'Bloco do Componente TextBox151
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox151.StyleName = ""
        'Bloco do Componente TextBox160
        Me.TextBox160.Name = "TextBox160"
        Me.TextBox160.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.1575416326522827R), Telerik.Reporting.Drawing.Unit.Cm(0.0R))
        Me.TextBox160.StyleName = ""
        'Bloco do Componente TextBox13
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.570378303527832R), Telerik.Reporting.Drawing.Unit.Cm(2.700200080871582R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.0053092241287231R), Telerik.Reporting.Drawing.Unit.Cm(0.599999725818634R))
        Me.TextBox13.Style.Color = System.Drawing.Color.Gray
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox13.Value = "Média" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Idades"
        'Bloco do Componente GroupHeaderSection1
        Me.GroupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.0R)
        Me.GroupHeaderSection1.Name = "GroupHeaderSection1"
        'Bloco do Componente pageHeaderSection1
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.0R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pbLogoCentral, Me.TextBox1, Me.Shape1, Me.Shape2, Me.pbLogoDireita, Me.pbLogoEsquerda})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        'Bloco do Componente pbLogoCentral
        Me.pbLogoCentral.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(8.59999942779541R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoCentral.Name = "pbLogoCentral"
        Me.pbLogoCentral.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.7400000095367432R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoCentral.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.pbLogoCentral.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        'Bloco do Componente TextBox1
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.999999761581421R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.972797393798828R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox1.Style.Color = System.Drawing.Color.Navy
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox1.Value = "= Fields.NomeEscola"
        'Bloco do Componente Shape1
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.5R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.972997665405273R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape1.Style.BackgroundColor = System.Drawing.Color.Navy
        Me.Shape1.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape1.Style.Color = System.Drawing.Color.Navy
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.5R)
        'Bloco do Componente Shape2
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(2.632291555404663R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.972997665405273R), Telerik.Reporting.Drawing.Unit.Cm(0.13229165971279144R))
        Me.Shape2.Style.BackgroundColor = System.Drawing.Color.Silver
        Me.Shape2.Style.BorderColor.Default = System.Drawing.Color.Blue
        Me.Shape2.Style.Color = System.Drawing.Color.Silver
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        'Bloco do Componente pbLogoDireita
        Me.pbLogoDireita.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.789379119873047R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoDireita.Name = "pbLogoDireita"
        Me.pbLogoDireita.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoDireita.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        'Bloco do Componente pbLogoEsquerda
        Me.pbLogoEsquerda.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
        Me.pbLogoEsquerda.Name = "pbLogoEsquerda"
        Me.pbLogoEsquerda.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.809999942779541R), Telerik.Reporting.Drawing.Unit.Cm(1.4600000381469727R))
        Me.pbLogoEsquerda.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        'Bloco do Componente detail
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3679072856903076R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table1, Me.Table4, Me.TextBox107})
        Me.detail.Name = "detail"
        'Bloco do Componente Table1
        Me.Table1.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037104606628418R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(81.40306091308594R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1921563148498535R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.999999046325684R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995788097381592R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995788097381592R)))
        Me.Table1.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.844439506530762R)))
        Me.Table1.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
        Me.Table1.Body.SetCellContent(0, 2, Me.TextBox11)
        Me.Table1.Body.SetCellContent(0, 10, Me.TextBox12)
        Me.Table1.Body.SetCellContent(0, 11, Me.TextBox15)
        Me.Table1.Body.SetCellContent(0, 12, Me.TextBox16)
        Me.Table1.Body.SetCellContent(0, 13, Me.TextBox17)
        Me.Table1.Body.SetCellContent(0, 14, Me.TextBox18)
        Me.Table1.Body.SetCellContent(0, 15, Me.TextBox19)
        Me.Table1.Body.SetCellContent(0, 18, Me.TextBox21)
        Me.Table1.Body.SetCellContent(0, 0, Me.TextBox22)
        Me.Table1.Body.SetCellContent(0, 1, Me.TextBox23)
        Me.Table1.Body.SetCellContent(0, 16, Me.TextBox25)
        Me.Table1.Body.SetCellContent(0, 17, Me.TextBox26)
        Me.Table1.Body.SetCellContent(0, 3, Me.TextBox29)
        Me.Table1.Body.SetCellContent(0, 4, Me.TextBox30)
        Me.Table1.Body.SetCellContent(0, 5, Me.TextBox31)
        Me.Table1.Body.SetCellContent(0, 6, Me.TextBox32)
        Me.Table1.Body.SetCellContent(0, 7, Me.TextBox33)
        Me.Table1.Body.SetCellContent(0, 8, Me.TextBox34)
        Me.Table1.Body.SetCellContent(0, 9, Me.TextBox35)
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.TextBox37})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.TextBox38})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.ReportItem = Me.TextBox132})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group1", .ReportItem = Me.TextBox161})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group2", .ReportItem = Me.TextBox42})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group3", .ReportItem = Me.TextBox44})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group4", .ReportItem = Me.TextBox45})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group5", .ReportItem = Me.TextBox163})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group6", .ReportItem = Me.TextBox47})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group7", .ReportItem = Me.TextBox48})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group8", .ReportItem = Me.TextBox49})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group9", .ReportItem = Me.TextBox50})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group10", .ReportItem = Me.TextBox51})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group11", .ReportItem = Me.TextBox39})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group12", .ReportItem = Me.TextBox40})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group13", .ReportItem = Me.TextBox41})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group15", .ReportItem = Me.TextBox43})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group16", .ReportItem = Me.TextBox46})
        Me.Table1.ColumnGroups.Add(New Telerik.Reporting.TableGroup() With {.Name = "Group19", .ReportItem = Me.TextBox134})
        Me.Table1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox11, Me.TextBox12, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19, Me.TextBox21, Me.TextBox22, Me.TextBox23, Me.TextBox25, Me.TextBox26, Me.TextBox29, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.TextBox33, Me.TextBox34, Me.TextBox35, Me.TextBox37, Me.TextBox38, Me.TextBox132, Me.TextBox161, Me.TextBox42, Me.TextBox44, Me.TextBox45, Me.TextBox163, Me.TextBox47, Me.TextBox48, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox39, Me.TextBox40, Me.TextBox41, Me.TextBox43, Me.TextBox46, Me.TextBox134})
        Me.Table1.KeepTogether = False
        Me.Table1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.02645833231508732R), Telerik.Reporting.Drawing.Unit.Cm(0.06770742684602737R))
        Me.Table1.Name = "Table1"
        Dim TableGroupDetalheTable1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        TableGroupDetalheTable1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        TableGroupDetalheTable1.Name = "DetailGroup"
        Me.Table1.RowGroups.Add(TableGroupDetalheTable1)
        Me.Table1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.4683380126953R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
        Me.Table1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Table1.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle

    End Sub

End Class
End Namespace
