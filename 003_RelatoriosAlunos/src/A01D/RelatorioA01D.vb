Namespace Relatorios.Alunos.A01D
Partial Public Class RelatorioA01D
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim formattingRule9 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule10 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule11 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule12 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule13 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
        Dim formattingRule14 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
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
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
        ' 
        ' TextBox57
        ' 
        Me.TextBox57.KeepTogether = False
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.40569478273391724R))
        Me.TextBox57.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox57.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox57.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox57.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox57.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox57.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox57.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox57.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox57.StyleName = ""
        Me.TextBox57.Value = "=Fields.Disciplina15_1Periodo_Nota"
        formattingRule9.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule9.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule9.Style.Color = System.Drawing.Color.Navy
        formattingRule10.Filters.Add(New Telerik.Reporting.Filter("= Fields.Disciplina15_1Periodo_NotaDiferente", Telerik.Reporting.FilterOperator.Equal, "TRUE"))
        formattingRule10.Style.BackgroundColor = System.Drawing.Color.Salmon
        formattingRule11.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule11.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule11.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule9, formattingRule10, formattingRule11})
        Me.TextBox58.KeepTogether = False
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8400000333786011R), Telerik.Reporting.Drawing.Unit.Cm(0.40569478273391724R))
        Me.TextBox58.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox58.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox58.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox58.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox58.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox58.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox58.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox58.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox58.StyleName = ""
        Me.TextBox58.Value = "=Fields.Disciplina15_1Periodo_Professor"
        formattingRule12.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
        formattingRule12.Style.BackgroundColor = System.Drawing.Color.Transparent
        formattingRule12.Style.Color = System.Drawing.Color.Navy
        formattingRule13.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()", Telerik.Reporting.FilterOperator.Equal, "1"))
        formattingRule13.Style.BorderColor.Top = System.Drawing.Color.Silver
        formattingRule13.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule12, formattingRule13})
        Me.TextBox59.KeepTogether = False
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R), Telerik.Reporting.Drawing.Unit.Cm(0.40569478273391724R))
        Me.TextBox59.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox59.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double
        Me.TextBox59.Style.BorderWidth.Bottom = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.TextBox59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
        Me.TextBox59.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox59.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0R)
        Me.TextBox59.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox59.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox59.StyleName = ""
        Me.TextBox59.Value = "=Fields.Disciplina16_1Periodo_Criterio"
        formattingRule14.Filters.Add(New Telerik.Reporting.Filter("= Fields.TemMAisde9Disciplinas", Telerik.Reporting.FilterOperator.Equal, "false"))
        formattingRule14.Style.Visible = False
        Me.TextBox215.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {formattingRule14})
        Me.TextBox215.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(1.905996322631836R))
        Me.TextBox215.Name = "TextBox215"
        Me.TextBox215.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(12.999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(0.29919981956481934R))
        Me.TextBox215.Style.Color = System.Drawing.Color.Navy
        Me.TextBox215.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(6.0R)
        Me.TextBox215.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox215.Value = "Legenda: C - Proposta por aplicação dos critérios de avaliação   P - Proposta por " & "professor    N - Nota"
        ' 
        ' groupHeaderSection1
        ' 
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0R)
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        ' 
        ' detail
        ' 
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Mm(22.999996185302734R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox12})
        Me.detail.KeepTogether = False
        Me.detail.Name = "detail"
        Me.detail.PageBreak = Telerik.Reporting.PageBreak.After
        Me.detail.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.detail.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        ' 
        ' Table2
        ' 
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "= Fields.NotasAluno"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.4978361129760742R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.519996643066406R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.840000331401825R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8400002717971802R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.8399999737739563R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.5067697763442993R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.40569478273391724R)))
        Me.Table2.Body.SetCellContent(0, 26, Me.TextBox259)
        Me.Table2.Body.SetCellContent(0, 25, Me.TextBox261)
        Me.Table2.Body.SetCellContent(0, 24, Me.TextBox266)
        Me.Table2.Body.SetCellContent(0, 23, Me.TextBox267)
        Me.Table2.Body.SetCellContent(0, 22, Me.TextBox269)
        Me.Table2.Body.SetCellContent(0, 21, Me.TextBox274)
        Me.Table2.Body.SetCellContent(0, 20, Me.TextBox275)
        Me.Table2.Body.SetCellContent(0, 19, Me.TextBox277)
        Me.Table2.Body.SetCellContent(0, 18, Me.TextBox272)
        Me.Table2.Body.SetCellContent(0, 17, Me.TextBox268)
        Me.Table2.Body.SetCellContent(0, 16, Me.TextBox264)
        Me.Table2.Body.SetCellContent(0, 15, Me.TextBox248)
        Me.Table2.Body.SetCellContent(0, 14, Me.TextBox244)
        Me.Table2.Body.SetCellContent(0, 13, Me.TextBox240)
        Me.Table2.Body.SetCellContent(0, 12, Me.TextBox224)
        Me.Table2.Body.SetCellContent(0, 11, Me.TextBox220)
        Me.Table2.Body.SetCellContent(0, 10, Me.TextBox216)
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox208)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox145)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox148)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox150)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox168)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox172)
        Me.Table2.Body.SetCellContent(0, 6, Me.TextBox176)
        Me.Table2.Body.SetCellContent(0, 7, Me.TextBox161)
        Me.Table2.Body.SetCellContent(0, 8, Me.TextBox170)
        Me.Table2.Body.SetCellContent(0, 9, Me.TextBox192)
        tableGroup1.Name = "tableGroup"
        tableGroup1.ReportItem = Me.TextBox151
        tableGroup2.Name = "tableGroup1"
        tableGroup2.ReportItem = Me.TextBox8
        tableGroup4.Name = "group6"
        tableGroup4.ReportItem = Me.TextBox154
        tableGroup5.Name = "group4"
        tableGroup5.ReportItem = Me.TextBox163
        tableGroup6.Name = "group17"
        tableGroup6.ReportItem = Me.TextBox179
        tableGroup3.ChildGroups.Add(tableGroup4)
        tableGroup3.ChildGroups.Add(tableGroup5)
        tableGroup3.ChildGroups.Add(tableGroup6)
        tableGroup3.Name = "tableGroup2"
        tableGroup3.ReportItem = Me.TextBox257
        tableGroup8.Name = "group20"
        tableGroup8.ReportItem = Me.TextBox167
        tableGroup9.Name = "group23"
        tableGroup9.ReportItem = Me.TextBox187
        tableGroup10.Name = "group12"
        tableGroup10.ReportItem = Me.TextBox195
        tableGroup7.ChildGroups.Add(tableGroup8)
        tableGroup7.ChildGroups.Add(tableGroup9)
        tableGroup7.ChildGroups.Add(tableGroup10)
        tableGroup7.Name = "group18"
        tableGroup7.ReportItem = Me.TextBox149
        tableGroup12.Name = "group30"
        tableGroup12.ReportItem = Me.TextBox157
        tableGroup13.Name = "group33"
        tableGroup13.ReportItem = Me.TextBox203
        tableGroup14.Name = "group45"
        tableGroup14.ReportItem = Me.TextBox219
        tableGroup11.ChildGroups.Add(tableGroup12)
        tableGroup11.ChildGroups.Add(tableGroup13)
        tableGroup11.ChildGroups.Add(tableGroup14)
        tableGroup11.Name = "group15"
        tableGroup11.ReportItem = Me.TextBox173
        tableGroup16.Name = "group49"
        tableGroup16.ReportItem = Me.TextBox207
        tableGroup17.Name = "group52"
        tableGroup17.ReportItem = Me.TextBox227
        tableGroup18.Name = "group159"
        tableGroup18.ReportItem = Me.TextBox226
        tableGroup15.ChildGroups.Add(tableGroup16)
        tableGroup15.ChildGroups.Add(tableGroup17)
        tableGroup15.ChildGroups.Add(tableGroup18)
        tableGroup15.Name = "group46"
        tableGroup15.ReportItem = Me.TextBox189
        tableGroup20.Name = "group162"
        tableGroup20.ReportItem = Me.TextBox231
        tableGroup21.Name = "group165"
        tableGroup21.ReportItem = Me.TextBox225
        tableGroup22.Name = "group177"
        tableGroup22.ReportItem = Me.TextBox218
        tableGroup19.ChildGroups.Add(tableGroup20)
        tableGroup19.ChildGroups.Add(tableGroup21)
        tableGroup19.ChildGroups.Add(tableGroup22)
        tableGroup19.Name = "group160"
        tableGroup19.ReportItem = Me.TextBox213
        tableGroup24.Name = "group180"
        tableGroup24.ReportItem = Me.TextBox235
        tableGroup25.Name = "group183"
        tableGroup25.ReportItem = Me.TextBox217
        tableGroup26.Name = "group195"
        tableGroup26.ReportItem = Me.TextBox209
        tableGroup23.ChildGroups.Add(tableGroup24)
        tableGroup23.ChildGroups.Add(tableGroup25)
        tableGroup23.ChildGroups.Add(tableGroup26)
        tableGroup23.Name = "group178"
        tableGroup23.ReportItem = Me.TextBox237
        tableGroup28.Name = "group198"
        tableGroup28.ReportItem = Me.TextBox242
        tableGroup29.Name = "group201"
        tableGroup29.ReportItem = Me.TextBox205
        tableGroup30.Name = "group213"
        tableGroup30.ReportItem = Me.TextBox201
        tableGroup27.ChildGroups.Add(tableGroup28)
        tableGroup27.ChildGroups.Add(tableGroup29)
        tableGroup27.ChildGroups.Add(tableGroup30)
        tableGroup27.Name = "group196"
        tableGroup27.ReportItem = Me.TextBox258
        tableGroup32.Name = "group216"
        tableGroup32.ReportItem = Me.TextBox181
        tableGroup33.Name = "group219"
        tableGroup33.ReportItem = Me.TextBox197
        tableGroup34.Name = "group231"
        tableGroup34.ReportItem = Me.TextBox193
        tableGroup31.ChildGroups.Add(tableGroup32)
        tableGroup31.ChildGroups.Add(tableGroup33)
        tableGroup31.ChildGroups.Add(tableGroup34)
        tableGroup31.Name = "group214"
        tableGroup31.ReportItem = Me.TextBox162
        tableGroup35.Name = "group232"
        tableGroup35.ReportItem = Me.TextBox147
        Me.Table2.ColumnGroups.Add(tableGroup1)
        Me.Table2.ColumnGroups.Add(tableGroup2)
        Me.Table2.ColumnGroups.Add(tableGroup3)
        Me.Table2.ColumnGroups.Add(tableGroup7)
        Me.Table2.ColumnGroups.Add(tableGroup11)
        Me.Table2.ColumnGroups.Add(tableGroup15)
        Me.Table2.ColumnGroups.Add(tableGroup19)
        Me.Table2.ColumnGroups.Add(tableGroup23)
        Me.Table2.ColumnGroups.Add(tableGroup27)
        Me.Table2.ColumnGroups.Add(tableGroup31)
        Me.Table2.ColumnGroups.Add(tableGroup35)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox259, Me.TextBox261, Me.TextBox266, Me.TextBox267, Me.TextBox269, Me.TextBox274, Me.TextBox275, Me.TextBox277, Me.TextBox272, Me.TextBox268, Me.TextBox264, Me.TextBox248, Me.TextBox244, Me.TextBox240, Me.TextBox224, Me.TextBox220, Me.TextBox216, Me.TextBox208, Me.TextBox145, Me.TextBox148, Me.TextBox150, Me.TextBox168, Me.TextBox172, Me.TextBox176, Me.TextBox161, Me.TextBox170, Me.TextBox192, Me.TextBox151, Me.TextBox8, Me.TextBox257, Me.TextBox154, Me.TextBox163, Me.TextBox179, Me.TextBox149, Me.TextBox167, Me.TextBox187, Me.TextBox195, Me.TextBox173, Me.TextBox157, Me.TextBox203, Me.TextBox219, Me.TextBox189, Me.TextBox207, Me.TextBox227, Me.TextBox226, Me.TextBox213, Me.TextBox231, Me.TextBox225, Me.TextBox218, Me.TextBox237, Me.TextBox235, Me.TextBox217, Me.TextBox209, Me.TextBox258, Me.TextBox242, Me.TextBox205, Me.TextBox201, Me.TextBox162, Me.TextBox181, Me.TextBox197, Me.TextBox193, Me.TextBox147})
        Me.Table2.KeepTogether = False
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(4.625982441552878E-08R))
        Me.Table2.Name = "Table2"
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup"
        Me.Table2.RowGroups.Add(detailTableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(27.684608459472656R), Telerik.Reporting.Drawing.Unit.Cm(1.9058953523635864R))
        Me.Table2.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Double

    End Sub

End Class
End Namespace
