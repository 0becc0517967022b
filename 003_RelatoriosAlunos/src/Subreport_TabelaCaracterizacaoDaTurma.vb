' Fills a Telerik subreport from a Tabela object and builds its graph in code at run time.
' setToReport binds the Tabela as the report data source, sets the percentage heading, shows one
' of two table layouts, then builds either a bar chart or a pie-style chart from DadosDoGrafico.
' Each graph builder turns the Dados list into a DataTable. It then adds series and category
' groups, a coordinate system and one BarSeries to the designer-created Graph1. Both builders add
' to Graph1's collections rather than replacing them, so they are meant to run once per report
' instance.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class Subreport_TabelaCaracterizacaoDaTurma
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Entry point for callers: pass a fully populated Tabela after construction and before
    ''' rendering. dados must not be Nothing, because its properties are read straight away.
    ''' </summary>
    Public Sub setToReport(dados As Tabela)

        ' Anchoring the graph to both the top and bottom edges lets it stretch vertically with its
        ' container instead of keeping a fixed height.
        Me.Graph1.Anchoring = AnchoringStyles.Top Or AnchoringStyles.Bottom
        Me.DataSource = dados

        ' The same heading goes into both percentage textboxes, so the text matches whichever
        ' table layout ends up visible.
        txtTituloPercentagem.Value = dados.TituloPercentagem

        txtTituloPercentagem2.Value = dados.TituloPercentagem

        ' The two visibility settings are complementary, so exactly one table layout shows: the
        ' one without the number column when SuprimeColunaNumero is True, otherwise the one with
        ' it.
        Me.TableSemColunaNumero.Visible = dados.SuprimeColunaNumero
        Me.TableComColunaNumero.Visible = Not dados.SuprimeColunaNumero

        If dados.isGraficoBarras Then
            BuildGraficoBarras(Graph1, dados.DadosDoGrafico, "Label Teste")
        Else
            BuildGraficoCircular(Graph1, dados.DadosDoGrafico)
        End If

    End Sub

    ''' <summary>
    ''' Builds a cartesian bar chart in which every Dados item becomes its own series under a single
    ''' shared category. The bars therefore sit side by side, and the legend names each one. The
    ''' label argument is not read here.
    ''' </summary>
    Private Sub BuildGraficoBarras(graph As Telerik.Reporting.Graph, ByVal lDados As List(Of Subreport_TabelaCaracterizacaoDaTurma.Tabela.Dados), ByVal label As String)

        ' With no data the method returns before assigning a data source or adding groups and
        ' series, leaving Graph1 as the designer defined it.
        If lDados Is Nothing OrElse lDados.Count = 0 Then
            Return
        End If

        Dim table As System.Data.DataTable = New System.Data.DataTable()
        table.Columns.Add("FieldName", GetType(System.String))
        table.Columns.Add("SerieName", GetType(System.String))
        table.Columns.Add("TotalField", GetType(System.Decimal))

        For Each dadosDoGrafico As Subreport_TabelaCaracterizacaoDaTurma.Tabela.Dados In lDados
            ' The category column is the constant "X" and the item's FieldName goes into the
            ' SerieName column. With items A=5 and B=3 the chart gets one category "X" and two
            ' series, A and B, with bars of height 5 and 3. The Integer TotalField is stored as
            ' Decimal.
            table.Rows.Add("X", dadosDoGrafico.FieldName, dadosDoGrafico.TotalField)
        Next

        graph.DataSource = table

        graph.Top = Unit.Pixel(15)

        Dim seriesGroup As New Telerik.Reporting.GraphGroup

        seriesGroup.Name = "categoryGroup1"
        ' Grouping series on SerieName, which holds each item's FieldName, produces one series,
        ' one colour and one legend entry per distinct item name. Duplicate names fall into the
        ' same group.
        seriesGroup.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.SerieName"))

        graph.SeriesGroups.Add(seriesGroup)

        Dim categoryGroup As New Telerik.Reporting.GraphGroup()

        categoryGroup.Name = "seriesGroup1"
        categoryGroup.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.FieldName"))

        graph.CategoryGroups.Add(categoryGroup)

        Dim xAxis As New Telerik.Reporting.GraphAxis()
        xAxis.Name = "GraphAxis1"
        xAxis.Scale = New Telerik.Reporting.CategoryScale()
        xAxis.Style.VerticalAlign = VerticalAlign.Middle
        xAxis.Style.Font.Size = Unit.Point(7)
        xAxis.LabelPlacement = Telerik.Reporting.GraphAxisLabelPlacement.Auto

        Dim yAxis As New Telerik.Reporting.GraphAxis()
        yAxis.Name = "GraphAxis2"
        ' Fixing the minimum at 0 makes bars grow from zero, so heights stay proportional to the
        ' totals.
        yAxis.Scale = New Telerik.Reporting.NumericalScale With {.Minimum = 0}
        yAxis.Style.Font.Size = Unit.Point(7)
        yAxis.Title = ""

        Dim coordinateSystem As New Telerik.Reporting.CartesianCoordinateSystem()
        coordinateSystem.Name = "cartesianCoordinateSystem1"

        coordinateSystem.XAxis = xAxis
        coordinateSystem.YAxis = yAxis

        graph.CoordinateSystems.Add(coordinateSystem)

        Dim barSeries As Telerik.Reporting.BarSeries = New Telerik.Reporting.BarSeries()
        barSeries.CategoryGroup = categoryGroup
        barSeries.CoordinateSystem = coordinateSystem
        barSeries.SeriesGroup = seriesGroup
        ' IsNull maps a missing total to 0, so an empty cell draws as a zero-height bar rather
        ' than failing the expression.
        barSeries.Y = "=IsNull(Fields.TotalField, 0)"
        barSeries.LegendItem.Value = "=Fields.SerieName"
        barSeries.LegendItem.Style.TextAlign = HorizontalAlign.Right
        barSeries.LegendItem.Style.VerticalAlign = Telerik.Reporting.Drawing.VerticalAlign.Top
        barSeries.LegendItem.Style.Font.Size = Unit.Point(7)
        barSeries.DataPointLabel = "=Fields.TotalField"
        barSeries.DataPointLabelStyle.Visible = True
        ' The value label is placed outside the end of each bar, above it.
        barSeries.DataPointLabelAlignment = BarDataPointLabelAlignment.OutsideEnd
        barSeries.DataPointLabelStyle.Font.Size = Unit.Point(7)


        graph.Series.Add(barSeries)


        graph.Legend.Position = Telerik.Reporting.GraphItemPosition.BottomRight
        graph.Legend.Width = Unit.Pixel(120)

        graph.NoDataMessage = "Sem dados a apresentar"

        Dim colorPaletteArray As New ColorPalette()

        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#2E86AB")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#92BCEA")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#51A3A3")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#DCEDFF")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#C8D3D5")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#1B4965")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#73A6AD")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#6C8484")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#93B7BE")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#3066BE")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#114B5F")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#028090")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#355691")})

        ' Series(0) is the BarSeries added above when Graph1 starts with no series. Each series
        ' group instance takes the next colour from this palette in order.
        graph.Series(0).ColorPalette = colorPaletteArray

    End Sub
    ''' <summary>
    ''' Builds a pie-style chart. A bar series in a polar coordinate system with Stacked100
    ''' arrangement divides the full circle among the items in proportion to their totals.
    ''' </summary>
    Private Sub BuildGraficoCircular(graph As Telerik.Reporting.Graph, ByVal lDados As List(Of Subreport_TabelaCaracterizacaoDaTurma.Tabela.Dados))

        If lDados Is Nothing OrElse lDados.Count = 0 Then
            Return
        End If

        Dim table As System.Data.DataTable = New System.Data.DataTable()
        table.Columns.Add("FieldName", GetType(System.String))
        table.Columns.Add("SerieName", GetType(System.String))
        ' Unlike the bar chart, FieldName and SerieName are stored in their own columns here, and
        ' the Integer total is stored as Double.
        table.Columns.Add("TotalField", GetType(System.Double))

        For Each dadosDoGrafico As Subreport_TabelaCaracterizacaoDaTurma.Tabela.Dados In lDados
            table.Rows.Add(dadosDoGrafico.FieldName, dadosDoGrafico.SerieName, dadosDoGrafico.TotalField)
        Next

        graph.DataSource = table

        ' The size is fixed here and overrides whatever the designer set, whereas the bar chart
        ' keeps the designer size.
        graph.Height = Unit.Pixel(200)

        graph.Width = Unit.Pixel(380)
        graph.Top = Unit.Pixel(15)

        Dim categoryGroup As New Telerik.Reporting.GraphGroup()

        categoryGroup.Name = "categoryGroup1"
        ' The category group has no grouping, so every row falls into one category, and all slices
        ' share a single stacked ring.
        graph.CategoryGroups.Add(categoryGroup)

        Dim seriesGroup As New Telerik.Reporting.GraphGroup()

        seriesGroup.Name = "seriesGroup1"
        ' Series are grouped on FieldName, so each distinct name becomes one slice. Rows with the
        ' same name are summed by the X expression below.
        seriesGroup.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.FieldName"))

        graph.SeriesGroups.Add(seriesGroup)

        Dim xAxis As New Telerik.Reporting.GraphAxis()
        xAxis.Name = "GraphAxis1"
        xAxis.Scale = New Telerik.Reporting.CategoryScale()

        Dim yAxis As New Telerik.Reporting.GraphAxis()
        yAxis.Name = "GraphAxis2"
        yAxis.Scale = New Telerik.Reporting.NumericalScale With {.MinorStep = 0.001}

        Dim coordinateSystem As New Telerik.Reporting.PolarCoordinateSystem()
        coordinateSystem.Name = "cartesianCoordinateSystem1"

        coordinateSystem.RadialAxis = xAxis
        ' A spacing slot count of zero leaves no empty slot around the single category, so the
        ' ring fills the radius and forms a full disc. Hiding both axes removes the scale lines
        ' from the pie.
        coordinateSystem.RadialAxis.Scale.SpacingSlotCount = 0
        coordinateSystem.RadialAxis.Style.Visible = False
        coordinateSystem.AngularAxis = yAxis
        coordinateSystem.AngularAxis.Style.Visible = False

        graph.CoordinateSystems.Add(coordinateSystem)

        Dim barSeries As Telerik.Reporting.BarSeries = New Telerik.Reporting.BarSeries()
        barSeries.CategoryGroup = categoryGroup
        barSeries.CoordinateSystem = coordinateSystem
        barSeries.SeriesGroup = seriesGroup
        ' Stacked100 rescales each slice's summed total to a share of the whole circle. With
        ' totals 3 and 1 the slices cover 75% and 25%, or 270 and 90 degrees. The data point label
        ' still shows the raw TotalField, not the percentage.
        barSeries.X = "=sum(Fields.TotalField)"
        barSeries.ArrangeMode = Telerik.Reporting.GraphSeriesArrangeMode.Stacked100
        barSeries.LegendItem.Value = "=Fields.FieldName"
        barSeries.LegendItem.Style.Font.Size = Unit.Point(7)
        barSeries.DataPointLabel = "=Fields.TotalField"
        barSeries.DataPointLabelStyle.Font.Size = Unit.Point(7)


        graph.Series.Add(barSeries)

        Dim colorPaletteArray As New ColorPalette()

        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#2E86AB")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#92BCEA")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#51A3A3")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#DCEDFF")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#C8D3D5")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#1B4965")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#73A6AD")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#6C8484")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#93B7BE")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#3066BE")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#114B5F")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#028090")})
        colorPaletteArray.AddColors(New System.Drawing.Color() {System.Drawing.ColorTranslator.FromHtml("#355691")})

        graph.Series(0).ColorPalette = colorPaletteArray

    End Sub

    ''' <summary>
    ''' Input model for setToReport. The table rows and the chart data are separate lists, and two
    ''' flags choose the table layout and the chart kind.
    ''' </summary>
    Public Class Tabela

        ''' <summary>
        ''' Both lists are initialised on construction, so a new Tabela starts with empty lists
        ''' rather than Nothing. An empty DadosDoGrafico makes either graph builder return without
        ''' adding anything.
        ''' </summary>
        Public Property LinhasDaTabela As New List(Of Linha)
        Public Property DadosDoGrafico As New List(Of Dados)
        Public Property SuprimeColunaNumero As Boolean
        Public Property isGraficoBarras As Boolean
        Public Property Titulo As String
        Public Property TituloPercentagem As String

        Public Class Linha
            Public Property Grupo As String
            Public Property Descricao As String
            Public Property Numero As Integer
            Public Property Percentagem As Double
        End Class

        ''' <summary>
        ''' One chart item. FieldName names the bar or slice. TotalField is its whole-number value,
        ''' converted to Decimal or Double when it is copied into the graph's DataTable.
        ''' </summary>
        Public Class Dados
            Public Property FieldName As String
            Public Property SerieName As String
            Public Property TotalField As Integer
        End Class

    End Class
End Class
End Namespace
