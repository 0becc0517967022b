Namespace Relatorios.Alunos.SEC007_SemASE
    Partial Public Class Relatorio
        Inherits Telerik.Reporting.Report

        Private Sub InitializeComponentPart3()

            Me.TextBox111.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox111.Style.Color = System.Drawing.Color.Black
            Me.TextBox111.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox111.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox111.StyleName = ""
            Me.TextBox111.Value = "= Fields.AlunosMatriculadosDisc4"
            Me.TextBox112.Name = "TextBox112"
            Me.TextBox112.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox112.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox112.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox112.Style.Color = System.Drawing.Color.Black
            Me.TextBox112.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox112.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox112.StyleName = ""
            Me.TextBox112.Value = "= Fields.AlunosMatriculadosDisc5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox113.Name = "TextBox113"
            Me.TextBox113.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox113.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox113.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox113.Style.Color = System.Drawing.Color.Black
            Me.TextBox113.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox113.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox113.StyleName = ""
            Me.TextBox113.Value = "= Fields.AlunosMatriculadosDisc6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox114.Name = "TextBox114"
            Me.TextBox114.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox114.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox114.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox114.Style.Color = System.Drawing.Color.Black
            Me.TextBox114.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox114.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox114.StyleName = ""
            Me.TextBox114.Value = "= Fields.AlunosMatriculadosDisc7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox115.Name = "TextBox115"
            Me.TextBox115.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox115.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox115.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox115.Style.Color = System.Drawing.Color.Black
            Me.TextBox115.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox115.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox115.StyleName = ""
            Me.TextBox115.Value = "= Fields.AlunosMatriculadosDisc8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox116.Name = "TextBox116"
            Me.TextBox116.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox116.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox116.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox116.Style.Color = System.Drawing.Color.Black
            Me.TextBox116.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox116.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox116.StyleName = ""
            Me.TextBox116.Value = "= Fields.AlunosMatriculadosDisc9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox118.Name = "TextBox118"
            Me.TextBox118.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox118.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox118.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox118.Style.Color = System.Drawing.Color.Black
            Me.TextBox118.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox118.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox118.StyleName = ""
            Me.TextBox118.Value = "= Fields.AlunosMatriculadosDisc10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox120.Name = "TextBox120"
            Me.TextBox120.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox120.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox120.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox120.Style.Color = System.Drawing.Color.Black
            Me.TextBox120.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox120.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox120.StyleName = ""
            Me.TextBox120.Value = "= Fields.AlunosMatriculadosDisc11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox27.Name = "TextBox27"
            Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox27.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox27.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox27.Style.Color = System.Drawing.Color.Black
            Me.TextBox27.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox27.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox27.StyleName = ""
            Me.TextBox27.Value = "= Fields.AlunosMatriculadosDisc12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox122.Name = "TextBox122"
            Me.TextBox122.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox122.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox122.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox122.Style.Color = System.Drawing.Color.Black
            Me.TextBox122.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox122.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox122.StyleName = ""
            Me.TextBox122.Value = "= Fields.AlunosMatriculadosDisc13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox130.Name = "TextBox130"
            Me.TextBox130.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox130.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox130.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox130.Style.Color = System.Drawing.Color.Black
            Me.TextBox130.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox130.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox130.StyleName = ""
            Me.TextBox130.Value = "= Fields.AlunosMatriculadosDisc14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox62.Name = "TextBox62"
            Me.TextBox62.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox62.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox62.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox62.Style.Color = System.Drawing.Color.Black
            Me.TextBox62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox62.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox62.StyleName = ""
            Me.TextBox62.Value = "= Fields.AlunosMatriculadosDisc15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
            Me.TextBox156.Name = "TextBox156"
            Me.TextBox156.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5000005960464478R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox156.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox156.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox156.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox156.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox156.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox156.StyleName = ""
            Me.TextBox142.Name = "TextBox142"
            Me.TextBox142.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.184000015258789R), Telerik.Reporting.Drawing.Unit.Cm(0.4000000059604645R))
            Me.TextBox142.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox142.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox142.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox142.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox142.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox142.StyleName = ""
            Dim FormattingRule135 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule135.Filters.Add(New Telerik.Reporting.Filter("=Fields.Maisde15Disciplinas", Telerik.Reporting.FilterOperator.Equal, "False"))
            FormattingRule135.Style.Visible = False
            Me.GroupFooterSection1.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule135})
            Me.GroupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(3.3999998569488525R)
            Me.GroupFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.Table5, Me.TextBox13})
            Me.GroupFooterSection1.Name = "GroupFooterSection1"
            Me.GroupFooterSection1.PageBreak = Telerik.Reporting.PageBreak.Before
            Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.Notas"))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(14.037107467651367R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(76.64000701904297R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(7.1921610832214355R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000009059906006R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004768371582R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004768371582R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.000004768371582R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(4.995791435241699R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(5.013247013092041R)))
            Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Mm(11.839999198913574R)))
            Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.4999999701976776R)))
            Me.Table2.Body.SetCellContent(0, 2, Me.TextBox64)
            Me.Table2.Body.SetCellContent(0, 3, Me.TextBox66)
            Me.Table2.Body.SetCellContent(0, 4, Me.TextBox67)
            Me.Table2.Body.SetCellContent(0, 5, Me.TextBox68)
            Me.Table2.Body.SetCellContent(0, 6, Me.TextBox69)
            Me.Table2.Body.SetCellContent(0, 7, Me.TextBox70)
            Me.Table2.Body.SetCellContent(0, 8, Me.TextBox71)
            Me.Table2.Body.SetCellContent(0, 9, Me.TextBox72)
            Me.Table2.Body.SetCellContent(0, 10, Me.TextBox73)
            Me.Table2.Body.SetCellContent(0, 11, Me.TextBox74)
            Me.Table2.Body.SetCellContent(0, 12, Me.TextBox75)
            Me.Table2.Body.SetCellContent(0, 13, Me.TextBox76)
            Me.Table2.Body.SetCellContent(0, 14, Me.TextBox77)
            Me.Table2.Body.SetCellContent(0, 15, Me.TextBox84)
            Me.Table2.Body.SetCellContent(0, 18, Me.TextBox85)
            Me.Table2.Body.SetCellContent(0, 19, Me.TextBox86)
            Me.Table2.Body.SetCellContent(0, 0, Me.TextBox90)
            Me.Table2.Body.SetCellContent(0, 1, Me.TextBox91)
            Me.Table2.Body.SetCellContent(0, 16, Me.TextBox172)
            Me.Table2.Body.SetCellContent(0, 17, Me.TextBox178)
            Dim tableGroup20 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup20.ReportItem = Me.TextBox92
            Dim tableGroup21 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup21.ReportItem = Me.TextBox106
            Dim tableGroup22 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup22.ReportItem = Me.TextBox28
            Dim tableGroup23 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup23.Name = "Group1"
            tableGroup23.ReportItem = Me.TextBox133
            Dim tableGroup24 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup24.Name = "Group2"
            tableGroup24.ReportItem = Me.TextBox105
            Dim tableGroup25 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup25.Name = "Group3"
            tableGroup25.ReportItem = Me.TextBox104
            Dim tableGroup26 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup26.Name = "Group4"
            tableGroup26.ReportItem = Me.TextBox102
            Dim tableGroup27 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup27.Name = "Group5"
            tableGroup27.ReportItem = Me.TextBox103
            Dim tableGroup28 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup28.Name = "Group6"
            tableGroup28.ReportItem = Me.TextBox98
            Dim tableGroup29 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup29.Name = "Group7"
            tableGroup29.ReportItem = Me.TextBox99
            Dim tableGroup30 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup30.Name = "Group8"
            tableGroup30.ReportItem = Me.TextBox101
            Dim tableGroup31 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup31.Name = "Group9"
            tableGroup31.ReportItem = Me.TextBox100
            Dim tableGroup32 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup32.Name = "Group10"
            tableGroup32.ReportItem = Me.TextBox93
            Dim tableGroup33 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup33.Name = "Group11"
            tableGroup33.ReportItem = Me.TextBox97
            Dim tableGroup34 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup34.Name = "Group12"
            tableGroup34.ReportItem = Me.TextBox61
            Dim tableGroup35 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup35.Name = "Group13"
            tableGroup35.ReportItem = Me.TextBox126
            Dim tableGroup36 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup36.Name = "Group15"
            tableGroup36.ReportItem = Me.TextBox171
            Dim tableGroup37 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup37.Name = "Group20"
            tableGroup37.ReportItem = Me.TextBox177
            Dim tableGroup38 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup38.Name = "Group18"
            tableGroup38.ReportItem = Me.TextBox138
            Dim tableGroup39 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup39.Name = "Group19"
            tableGroup39.ReportItem = Me.TextBox135
            Me.Table2.ColumnGroups.Add(tableGroup20)
            Me.Table2.ColumnGroups.Add(tableGroup21)
            Me.Table2.ColumnGroups.Add(tableGroup22)
            Me.Table2.ColumnGroups.Add(tableGroup23)
            Me.Table2.ColumnGroups.Add(tableGroup24)
            Me.Table2.ColumnGroups.Add(tableGroup25)
            Me.Table2.ColumnGroups.Add(tableGroup26)
            Me.Table2.ColumnGroups.Add(tableGroup27)
            Me.Table2.ColumnGroups.Add(tableGroup28)
            Me.Table2.ColumnGroups.Add(tableGroup29)
            Me.Table2.ColumnGroups.Add(tableGroup30)
            Me.Table2.ColumnGroups.Add(tableGroup31)
            Me.Table2.ColumnGroups.Add(tableGroup32)
            Me.Table2.ColumnGroups.Add(tableGroup33)
            Me.Table2.ColumnGroups.Add(tableGroup34)
            Me.Table2.ColumnGroups.Add(tableGroup35)
            Me.Table2.ColumnGroups.Add(tableGroup36)
            Me.Table2.ColumnGroups.Add(tableGroup37)
            Me.Table2.ColumnGroups.Add(tableGroup38)
            Me.Table2.ColumnGroups.Add(tableGroup39)
            Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox64, Me.TextBox66, Me.TextBox67, Me.TextBox68, Me.TextBox69, Me.TextBox70, Me.TextBox71, Me.TextBox72, Me.TextBox73, Me.TextBox74, Me.TextBox75, Me.TextBox76, Me.TextBox77, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox90, Me.TextBox91, Me.TextBox172, Me.TextBox178, Me.TextBox92, Me.TextBox106, Me.TextBox28, Me.TextBox133, Me.TextBox105, Me.TextBox104, Me.TextBox102, Me.TextBox103, Me.TextBox98, Me.TextBox99, Me.TextBox101, Me.TextBox100, Me.TextBox93, Me.TextBox97, Me.TextBox61, Me.TextBox126, Me.TextBox171, Me.TextBox177, Me.TextBox138, Me.TextBox135})
            Me.Table2.KeepTogether = False
            Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.10000035166740417R))
            Me.Table2.Name = "Table2"
            Dim tableGroup40 As Telerik.Reporting.TableGroup = New Telerik.Reporting.TableGroup()
            tableGroup40.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
            tableGroup40.Name = "DetailGroup"
            Me.Table2.RowGroups.Add(tableGroup40)
            Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Mm(189.71417236328125R), Telerik.Reporting.Drawing.Unit.Cm(2.299999952316284R))
            Me.Table2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
            Me.Table2.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Dim FormattingRule58 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule58.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule58.StopIfTrue = True
            FormattingRule58.Style.Color = System.Drawing.Color.Navy
            FormattingRule58.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox64.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule58})
            Me.TextBox64.KeepTogether = False
            Me.TextBox64.Name = "TextBox64"
            Me.TextBox64.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.719214916229248R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox64.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox64.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox64.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox64.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox64.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox64.Value = "= Fields.Idade"
            Me.TextBox66.CanGrow = False
            Dim FormattingRule59 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule59.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule59.StopIfTrue = True
            FormattingRule59.Style.Color = System.Drawing.Color.Navy
            FormattingRule59.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox66.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule59})
            Me.TextBox66.KeepTogether = False
            Me.TextBox66.Multiline = False
            Me.TextBox66.Name = "TextBox66"
            Me.TextBox66.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox66.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox66.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox66.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox66.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox66.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox66.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox66.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox66.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox66.StyleName = ""
            Me.TextBox66.Value = "=Fields.Disc16"
            Me.TextBox67.CanGrow = False
            Dim FormattingRule60 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule60.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule60.StopIfTrue = True
            FormattingRule60.Style.Color = System.Drawing.Color.Navy
            FormattingRule60.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule60})
            Me.TextBox67.KeepTogether = False
            Me.TextBox67.Multiline = False
            Me.TextBox67.Name = "TextBox67"
            Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox67.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox67.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox67.StyleName = ""
            Me.TextBox67.Value = "=Fields.Disc17"
            Me.TextBox68.CanGrow = False
            Dim FormattingRule61 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule61.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule61.StopIfTrue = True
            FormattingRule61.Style.Color = System.Drawing.Color.Navy
            FormattingRule61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox68.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule61})
            Me.TextBox68.KeepTogether = False
            Me.TextBox68.Multiline = False
            Me.TextBox68.Name = "TextBox68"
            Me.TextBox68.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox68.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox68.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox68.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox68.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox68.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox68.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox68.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox68.StyleName = ""
            Me.TextBox68.Value = "=Fields.Disc18"
            Me.TextBox69.CanGrow = False
            Dim FormattingRule35 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule35.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule35.StopIfTrue = True
            FormattingRule35.Style.Color = System.Drawing.Color.Navy
            FormattingRule35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox69.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule35})
            Me.TextBox69.KeepTogether = False
            Me.TextBox69.Multiline = False
            Me.TextBox69.Name = "TextBox69"
            Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox69.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox69.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox69.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox69.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox69.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox69.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox69.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox69.StyleName = ""
            Me.TextBox69.Value = "=Fields.Disc19"
            Me.TextBox70.CanGrow = False
            Dim FormattingRule36 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule36.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule36.StopIfTrue = True
            FormattingRule36.Style.Color = System.Drawing.Color.Navy
            FormattingRule36.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox70.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule36})
            Me.TextBox70.KeepTogether = False
            Me.TextBox70.Multiline = False
            Me.TextBox70.Name = "TextBox70"
            Me.TextBox70.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox70.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox70.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox70.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox70.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox70.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox70.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox70.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox70.StyleName = ""
            Me.TextBox70.Value = "=Fields.Disc20"
            Me.TextBox71.CanGrow = False
            Dim FormattingRule32 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule32.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule32.StopIfTrue = True
            FormattingRule32.Style.Color = System.Drawing.Color.Navy
            FormattingRule32.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule32})
            Me.TextBox71.KeepTogether = False
            Me.TextBox71.Multiline = False
            Me.TextBox71.Name = "TextBox71"
            Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox71.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox71.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox71.StyleName = ""
            Me.TextBox71.Value = "=Fields.Disc21"
            Me.TextBox72.CanGrow = False
            Dim FormattingRule33 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule33.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule33.StopIfTrue = True
            FormattingRule33.Style.Color = System.Drawing.Color.Navy
            FormattingRule33.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox72.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule33})
            Me.TextBox72.KeepTogether = False
            Me.TextBox72.Multiline = False
            Me.TextBox72.Name = "TextBox72"
            Me.TextBox72.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox72.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox72.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox72.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox72.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox72.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox72.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox72.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox72.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox72.StyleName = ""
            Me.TextBox72.Value = "=Fields.Disc22"
            Me.TextBox73.CanGrow = False
            Dim FormattingRule18 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule18.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule18.StopIfTrue = True
            FormattingRule18.Style.Color = System.Drawing.Color.Navy
            FormattingRule18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule18})
            Me.TextBox73.KeepTogether = False
            Me.TextBox73.Multiline = False
            Me.TextBox73.Name = "TextBox73"
            Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox73.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox73.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox73.StyleName = ""
            Me.TextBox73.Value = "=Fields.Disc23"
            Me.TextBox74.CanGrow = False
            Dim FormattingRule34 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule34.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule34.StopIfTrue = True
            FormattingRule34.Style.Color = System.Drawing.Color.Navy
            FormattingRule34.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox74.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule34})
            Me.TextBox74.KeepTogether = False
            Me.TextBox74.Multiline = False
            Me.TextBox74.Name = "TextBox74"
            Me.TextBox74.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox74.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox74.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox74.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox74.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox74.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox74.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(0.0R)
            Me.TextBox74.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
            Me.TextBox74.StyleName = ""
            Me.TextBox74.Value = "=Fields.Disc24"
            Me.TextBox75.CanGrow = False
            Dim FormattingRule62 As Telerik.Reporting.Drawing.FormattingRule = New Telerik.Reporting.Drawing.FormattingRule()
            FormattingRule62.Filters.Add(New Telerik.Reporting.Filter("= RowNumber()%2", Telerik.Reporting.FilterOperator.Equal, "0"))
            FormattingRule62.StopIfTrue = True
            FormattingRule62.Style.Color = System.Drawing.Color.Navy
            FormattingRule62.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)
            Me.TextBox75.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule62})
            Me.TextBox75.KeepTogether = False
            Me.TextBox75.Multiline = False
            Me.TextBox75.Name = "TextBox75"
            Me.TextBox75.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
            Me.TextBox75.Style.BorderColor.Default = System.Drawing.Color.Silver
            Me.TextBox75.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Double
            Me.TextBox75.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
            Me.TextBox75.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(7.0R)

        End Sub

    End Class
End Namespace
