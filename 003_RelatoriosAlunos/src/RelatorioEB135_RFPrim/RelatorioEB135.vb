Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private Sub InitializeComponentPart5()
        Dim tableGroup3 As Telerik.Reporting.TableGroup
        Dim tableGroup4 As Telerik.Reporting.TableGroup
        Dim group14 As Telerik.Reporting.TableGroup
        Dim tableGroup5 As Telerik.Reporting.TableGroup
        Dim group11 As Telerik.Reporting.TableGroup
        Dim group12 As Telerik.Reporting.TableGroup
        Dim group15 As Telerik.Reporting.TableGroup
        Dim group13 As Telerik.Reporting.TableGroup
        Dim detailTableGroup1 As Telerik.Reporting.TableGroup
        Dim FormattingRule1 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule2 As Telerik.Reporting.Drawing.FormattingRule
        Dim FormattingRule3 As Telerik.Reporting.Drawing.FormattingRule
        Dim tableGroup6 As Telerik.Reporting.TableGroup
        Dim tableGroup7 As Telerik.Reporting.TableGroup
        Dim tableGroup8 As Telerik.Reporting.TableGroup
        Dim group16 As Telerik.Reporting.TableGroup
        Dim group17 As Telerik.Reporting.TableGroup
        Dim group18 As Telerik.Reporting.TableGroup
        Dim group19 As Telerik.Reporting.TableGroup
        Dim group20 As Telerik.Reporting.TableGroup
        Dim group21 As Telerik.Reporting.TableGroup
        Dim group22 As Telerik.Reporting.TableGroup
        Dim group23 As Telerik.Reporting.TableGroup
        Dim group24 As Telerik.Reporting.TableGroup
        Dim group25 As Telerik.Reporting.TableGroup
        Dim group26 As Telerik.Reporting.TableGroup
        Dim group27 As Telerik.Reporting.TableGroup
        Dim group28 As Telerik.Reporting.TableGroup
        Dim group29 As Telerik.Reporting.TableGroup
        Dim group30 As Telerik.Reporting.TableGroup
        Dim group31 As Telerik.Reporting.TableGroup
        Dim group32 As Telerik.Reporting.TableGroup
        Dim group33 As Telerik.Reporting.TableGroup
        Dim detailTableGroup2 As Telerik.Reporting.TableGroup
        '
        'TextBox35
        '
        Me.TextBox35.Size = New Telerik.Reporting.Drawing.SizeU(Unit.Cm(1.2000006437301636R), Unit.Cm(0.5R))
        Me.TextBox35.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox35.Style.BorderStyle.Left = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.BorderStyle.Right = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox35.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox35.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox35.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox35.StyleName = ""
        Me.TextBox35.Value = "=Fields.Percentagem"
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Cm(4.5000004768371582R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Table2, Me.TextBox61, Me.TextBox303, Me.TextBox304})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        Me.groupHeaderSection2.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'Table2
        '
        Me.Table2.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaAnaliseInsucessos"))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(4.9036087989807129R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999994039535522R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(1.9999994039535522R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.75305551290512085R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.Table2.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.0R)))
        Me.Table2.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R)))
        Me.Table2.Body.SetCellContent(0, 0, Me.TextBox63)
        Me.Table2.Body.SetCellContent(0, 1, Me.TextBox65)
        Me.Table2.Body.SetCellContent(0, 2, Me.TextBox67)
        Me.Table2.Body.SetCellContent(0, 3, Me.TextBox69)
        Me.Table2.Body.SetCellContent(0, 4, Me.TextBox71)
        Me.Table2.Body.SetCellContent(0, 5, Me.TextBox73)
        tableGroup3 = New Telerik.Reporting.TableGroup()
        tableGroup3.Name = "tableGroup3"
        tableGroup3.ReportItem = Me.TextBox62
        tableGroup4 = New Telerik.Reporting.TableGroup()
        group14 = New Telerik.Reporting.TableGroup()
        group14.Name = "group14"
        tableGroup5 = New Telerik.Reporting.TableGroup()
        tableGroup5.Name = "tableGroup5"
        tableGroup4.ChildGroups.Add(group14)
        tableGroup4.ChildGroups.Add(tableGroup5)
        tableGroup4.Name = "tableGroup4"
        tableGroup4.ReportItem = Me.Panel7
        group11 = New Telerik.Reporting.TableGroup()
        group11.Name = "group11"
        group11.ReportItem = Me.TextBox68
        group12 = New Telerik.Reporting.TableGroup()
        group15 = New Telerik.Reporting.TableGroup()
        group15.Name = "group15"
        group13 = New Telerik.Reporting.TableGroup()
        group13.Name = "group13"
        group12.ChildGroups.Add(group15)
        group12.ChildGroups.Add(group13)
        group12.Name = "group12"
        group12.ReportItem = Me.Panel8
        Me.Table2.ColumnGroups.Add(tableGroup3)
        Me.Table2.ColumnGroups.Add(tableGroup4)
        Me.Table2.ColumnGroups.Add(group11)
        Me.Table2.ColumnGroups.Add(group12)
        Me.Table2.ColumnHeadersPrintOnEveryPage = True
        Me.Table2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox63, Me.TextBox65, Me.TextBox67, Me.TextBox69, Me.TextBox71, Me.TextBox73, Me.TextBox62, Me.Panel7, Me.TextBox68, Me.Panel8})
        Me.Table2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.5999999046325684R), Telerik.Reporting.Drawing.Unit.Cm(2.3023884296417236R))
        Me.Table2.Name = "Table2"
        detailTableGroup1 = New Telerik.Reporting.TableGroup()
        detailTableGroup1.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup1.Name = "detailTableGroup1"
        Me.Table2.RowGroups.Add(detailTableGroup1)
        Me.Table2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.656664848327637R), Telerik.Reporting.Drawing.Unit.Cm(1.5R))
        Me.Table2.Style.BorderColor.Bottom = System.Drawing.Color.Gainsboro
        Me.Table2.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox63
        '
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.9036116600036621R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox63.Style.Color = System.Drawing.Color.Gray
        Me.TextBox63.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox63.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox63.Value = "=Fields.Disciplina"
        '
        'TextBox65
        '
        FormattingRule1 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule1.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table2"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule1.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox65.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox65.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox65.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox65.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox65.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox65.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox65.Value = "=Fields.NumeroInsucesso"
        '
        'TextBox67
        '
        FormattingRule2 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule2.Filters.Add(New Telerik.Reporting.Filter("= RowNumber(""Table2"")", Telerik.Reporting.FilterOperator.Equal, "1"))
        FormattingRule2.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        FormattingRule3 = New Telerik.Reporting.Drawing.FormattingRule()
        FormattingRule3.Filters.Add(New Telerik.Reporting.Filter("= Fields(""PercentagemInsucesso"")", Telerik.Reporting.FilterOperator.GreaterThan, "50"))
        FormattingRule3.Style.Color = System.Drawing.Color.Red
        Me.TextBox67.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule2, FormattingRule3})
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.9999998807907104R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox67.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox67.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox67.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox67.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox67.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox67.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox67.Value = "=Fields.PercentagemInsucesso"
        '
        'TextBox69
        '
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(0.75305545330047607R), Telerik.Reporting.Drawing.Unit.Cm(0.5R))
        Me.TextBox69.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox69.StyleName = ""
        '
        'TextBox71
        '
        Me.TextBox71.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.0000007152557373R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox71.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox71.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox71.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox71.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox71.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox71.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox71.StyleName = ""
        Me.TextBox71.Value = "=Fields.NumeroSucesso"
        '
        'TextBox73
        '
        Me.TextBox73.ConditionalFormatting.AddRange(New Telerik.Reporting.Drawing.FormattingRule() {FormattingRule1})
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(2.000000476837158R), Telerik.Reporting.Drawing.Unit.Cm(0.49999997019767761R))
        Me.TextBox73.Style.BorderColor.Default = System.Drawing.Color.Silver
        Me.TextBox73.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox73.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        Me.TextBox73.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox73.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox73.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox73.StyleName = ""
        Me.TextBox73.Value = "=Fields.PercentagemSucesso"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.088541708886623383R), Telerik.Reporting.Drawing.Unit.Cm(1.244055151939392R))
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(14.711459159851074R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox61.Style.Color = System.Drawing.Color.Navy
        Me.TextBox61.Style.Font.Bold = True
        Me.TextBox61.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox61.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox61.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox61.Value = "QUADRO 2 - Análise do Insucesso/ Qualidade do sucesso por disciplina (apenas nota" &
            "s quantitativas)"
        '
        'TextBox303
        '
        Me.TextBox303.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(7.5036106109619141R), Telerik.Reporting.Drawing.Unit.Cm(3.802586555480957R))
        Me.TextBox303.Name = "TextBox303"
        Me.TextBox303.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998962879180908R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        Me.TextBox303.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.TextBox303.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox303.Value = " "
        '
        'TextBox304
        '
        Me.TextBox304.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(12.245832443237305R), Telerik.Reporting.Drawing.Unit.Cm(3.802586555480957R))
        Me.TextBox304.Name = "TextBox304"
        Me.TextBox304.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(3.9998962879180908R), Telerik.Reporting.Drawing.Unit.Cm(0.19999855756759644R))
        Me.TextBox304.Style.BorderColor.Top = System.Drawing.Color.Gainsboro
        Me.TextBox304.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox304.Value = " "
        '
        'groupFooterSection3
        '
        Me.groupFooterSection3.Height = Telerik.Reporting.Drawing.Unit.Mm(1.0R)
        Me.groupFooterSection3.Name = "groupFooterSection3"
        Me.groupFooterSection3.Style.Visible = False
        '
        'groupHeaderSection3
        '
        Me.groupHeaderSection3.Height = Telerik.Reporting.Drawing.Unit.Cm(12.299800872802734R)
        Me.groupHeaderSection3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.PictureBox2, Me.TextBox77})
        Me.groupHeaderSection3.Name = "groupHeaderSection3"
        Me.groupHeaderSection3.PageBreak = Telerik.Reporting.PageBreak.Before
        Me.groupHeaderSection3.Style.BorderStyle.Top = Telerik.Reporting.Drawing.BorderType.None
        '
        'PictureBox2
        '
        Me.PictureBox2.Bindings.Add(New Telerik.Reporting.Binding("Value", "=Fields.GraficoAvaliacaoTurma"))
        Me.PictureBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.40000012516975403R), Telerik.Reporting.Drawing.Unit.Cm(1.8000015020370483R))
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.159027099609375R), Telerik.Reporting.Drawing.Unit.Cm(10.099798202514648R))
        Me.PictureBox2.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        '
        'TextBox77
        '
        Me.TextBox77.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(0.900418221950531R))
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(10.69999885559082R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox77.Style.Color = System.Drawing.Color.Navy
        Me.TextBox77.Style.Font.Bold = True
        Me.TextBox77.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox77.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox77.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox77.Value = "QUADRO 3 - Gráfico de Avaliação da Turma (apenas notas quantitativas)"
        '
        'groupFooterSection4
        '
        Me.groupFooterSection4.Height = Telerik.Reporting.Drawing.Unit.Mm(1.3229160308837891R)
        Me.groupFooterSection4.Name = "groupFooterSection4"
        Me.groupFooterSection4.Style.Visible = False
        '
        'groupHeaderSection4
        '
        Me.groupHeaderSection4.Height = Telerik.Reporting.Drawing.Unit.Cm(7.2997965812683105R)
        Me.groupHeaderSection4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox78, Me.Table3, Me.TextBox121, Me.TextBox122, Me.Panel9})
        Me.groupHeaderSection4.Name = "groupHeaderSection4"
        Me.groupHeaderSection4.PageBreak = Telerik.Reporting.PageBreak.Before
        '
        'TextBox78
        '
        Me.TextBox78.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.167712926864624R))
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(13.800000190734863R), Telerik.Reporting.Drawing.Unit.Cm(0.39999979734420776R))
        Me.TextBox78.Style.Color = System.Drawing.Color.Navy
        Me.TextBox78.Style.Font.Bold = True
        Me.TextBox78.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(8.0R)
        Me.TextBox78.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox78.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Middle
        Me.TextBox78.Value = "QUADRO 4 - Distribuição de avaliações por alunos (apenas notas quantitativas)"
        '
        'Table3
        '
        Me.Table3.Bindings.Add(New Telerik.Reporting.Binding("DataSource", "=Fields.ListaDistribAvaliacoesPAluno"))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(2.989790916442871R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Columns.Add(New Telerik.Reporting.TableBodyColumn(Telerik.Reporting.Drawing.Unit.Cm(0.79999923706054688R)))
        Me.Table3.Body.Rows.Add(New Telerik.Reporting.TableBodyRow(Telerik.Reporting.Drawing.Unit.Cm(0.5R)))
        Me.Table3.Body.SetCellContent(0, 0, Me.TextBox80)
        Me.Table3.Body.SetCellContent(0, 1, Me.TextBox82)
        Me.Table3.Body.SetCellContent(0, 2, Me.TextBox84)
        Me.Table3.Body.SetCellContent(0, 3, Me.TextBox86)
        Me.Table3.Body.SetCellContent(0, 4, Me.TextBox88)
        Me.Table3.Body.SetCellContent(0, 5, Me.TextBox90)
        Me.Table3.Body.SetCellContent(0, 6, Me.TextBox92)
        Me.Table3.Body.SetCellContent(0, 7, Me.TextBox94)
        Me.Table3.Body.SetCellContent(0, 8, Me.TextBox96)
        Me.Table3.Body.SetCellContent(0, 9, Me.TextBox98)
        Me.Table3.Body.SetCellContent(0, 10, Me.TextBox100)
        Me.Table3.Body.SetCellContent(0, 11, Me.TextBox102)
        Me.Table3.Body.SetCellContent(0, 12, Me.TextBox104)
        Me.Table3.Body.SetCellContent(0, 13, Me.TextBox106)
        Me.Table3.Body.SetCellContent(0, 14, Me.TextBox108)
        Me.Table3.Body.SetCellContent(0, 15, Me.TextBox110)
        Me.Table3.Body.SetCellContent(0, 16, Me.TextBox112)
        Me.Table3.Body.SetCellContent(0, 17, Me.TextBox114)
        Me.Table3.Body.SetCellContent(0, 18, Me.TextBox116)
        Me.Table3.Body.SetCellContent(0, 19, Me.TextBox118)
        Me.Table3.Body.SetCellContent(0, 20, Me.TextBox120)
        tableGroup6 = New Telerik.Reporting.TableGroup()
        tableGroup6.Name = "tableGroup6"
        tableGroup6.ReportItem = Me.TextBox79
        tableGroup7 = New Telerik.Reporting.TableGroup()
        tableGroup7.Name = "tableGroup7"
        tableGroup7.ReportItem = Me.TextBox81
        tableGroup8 = New Telerik.Reporting.TableGroup()
        tableGroup8.Name = "tableGroup8"
        tableGroup8.ReportItem = Me.TextBox83
        group16 = New Telerik.Reporting.TableGroup()
        group16.Name = "group16"
        group16.ReportItem = Me.TextBox85
        group17 = New Telerik.Reporting.TableGroup()
        group17.Name = "group17"
        group17.ReportItem = Me.TextBox87
        group18 = New Telerik.Reporting.TableGroup()
        group18.Name = "group18"
        group18.ReportItem = Me.TextBox89
        group19 = New Telerik.Reporting.TableGroup()
        group19.Name = "group19"
        group19.ReportItem = Me.TextBox91
        group20 = New Telerik.Reporting.TableGroup()
        group20.Name = "group20"
        group20.ReportItem = Me.TextBox93
        group21 = New Telerik.Reporting.TableGroup()
        group21.Name = "group21"
        group21.ReportItem = Me.TextBox95
        group22 = New Telerik.Reporting.TableGroup()
        group22.Name = "group22"
        group22.ReportItem = Me.TextBox97
        group23 = New Telerik.Reporting.TableGroup()
        group23.Name = "group23"
        group23.ReportItem = Me.TextBox99
        group24 = New Telerik.Reporting.TableGroup()
        group24.Name = "group24"
        group24.ReportItem = Me.TextBox101
        group25 = New Telerik.Reporting.TableGroup()
        group25.Name = "group25"
        group25.ReportItem = Me.TextBox103
        group26 = New Telerik.Reporting.TableGroup()
        group26.Name = "group26"
        group26.ReportItem = Me.TextBox105
        group27 = New Telerik.Reporting.TableGroup()
        group27.Name = "group27"
        group27.ReportItem = Me.TextBox107
        group28 = New Telerik.Reporting.TableGroup()
        group28.Name = "group28"
        group28.ReportItem = Me.TextBox109
        group29 = New Telerik.Reporting.TableGroup()
        group29.Name = "group29"
        group29.ReportItem = Me.TextBox111
        group30 = New Telerik.Reporting.TableGroup()
        group30.Name = "group30"
        group30.ReportItem = Me.TextBox113
        group31 = New Telerik.Reporting.TableGroup()
        group31.Name = "group31"
        group31.ReportItem = Me.TextBox115
        group32 = New Telerik.Reporting.TableGroup()
        group32.Name = "group32"
        group32.ReportItem = Me.TextBox117
        group33 = New Telerik.Reporting.TableGroup()
        group33.Name = "group33"
        group33.ReportItem = Me.TextBox119
        Me.Table3.ColumnGroups.Add(tableGroup6)
        Me.Table3.ColumnGroups.Add(tableGroup7)
        Me.Table3.ColumnGroups.Add(tableGroup8)
        Me.Table3.ColumnGroups.Add(group16)
        Me.Table3.ColumnGroups.Add(group17)
        Me.Table3.ColumnGroups.Add(group18)
        Me.Table3.ColumnGroups.Add(group19)
        Me.Table3.ColumnGroups.Add(group20)
        Me.Table3.ColumnGroups.Add(group21)
        Me.Table3.ColumnGroups.Add(group22)
        Me.Table3.ColumnGroups.Add(group23)
        Me.Table3.ColumnGroups.Add(group24)
        Me.Table3.ColumnGroups.Add(group25)
        Me.Table3.ColumnGroups.Add(group26)
        Me.Table3.ColumnGroups.Add(group27)
        Me.Table3.ColumnGroups.Add(group28)
        Me.Table3.ColumnGroups.Add(group29)
        Me.Table3.ColumnGroups.Add(group30)
        Me.Table3.ColumnGroups.Add(group31)
        Me.Table3.ColumnGroups.Add(group32)
        Me.Table3.ColumnGroups.Add(group33)
        Me.Table3.ColumnHeadersPrintOnEveryPage = True
        Me.Table3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox80, Me.TextBox82, Me.TextBox84, Me.TextBox86, Me.TextBox88, Me.TextBox90, Me.TextBox92, Me.TextBox94, Me.TextBox96, Me.TextBox98, Me.TextBox100, Me.TextBox102, Me.TextBox104, Me.TextBox106, Me.TextBox108, Me.TextBox110, Me.TextBox112, Me.TextBox114, Me.TextBox116, Me.TextBox118, Me.TextBox120, Me.TextBox79, Me.TextBox81, Me.TextBox83, Me.TextBox85, Me.TextBox87, Me.TextBox89, Me.TextBox91, Me.TextBox93, Me.TextBox95, Me.TextBox97, Me.TextBox99, Me.TextBox101, Me.TextBox103, Me.TextBox105, Me.TextBox107, Me.TextBox109, Me.TextBox111, Me.TextBox113, Me.TextBox115, Me.TextBox117, Me.TextBox119})
        Me.Table3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.0R), Telerik.Reporting.Drawing.Unit.Cm(1.9324337244033813R))
        Me.Table3.Name = "Table3"
        detailTableGroup2 = New Telerik.Reporting.TableGroup()
        detailTableGroup2.Groupings.Add(New Telerik.Reporting.Grouping(Nothing))
        detailTableGroup2.Name = "detailTableGroup2"
        Me.Table3.RowGroups.Add(detailTableGroup2)
        Me.Table3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(18.98978042602539R), Telerik.Reporting.Drawing.Unit.Cm(2.2903470993041992R))
        Me.Table3.Style.BorderColor.Default = System.Drawing.Color.Gainsboro
        Me.Table3.Style.BorderStyle.Bottom = Telerik.Reporting.Drawing.BorderType.Solid
    End Sub
End Class
End Namespace
