Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
''' <summary>
''' One chart, as Subreport_ApenasGrafico and Subreport_TabelaGrafico place it: a bar per entry of
''' the Grafico's DadosDoGrafico, sized by the Grafico's Width and Height.
''' </summary>
Public Class Subreport_Grafico
    Inherits Telerik.Reporting.Report
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents Graph1 As Telerik.Reporting.Graph

    Private Sub InitializeComponent()
        Dim categoryGroup1 As Telerik.Reporting.GraphGroup = New Telerik.Reporting.GraphGroup()
        Dim cartesianCoordinateSystem1 As Telerik.Reporting.CartesianCoordinateSystem = New Telerik.Reporting.CartesianCoordinateSystem()
        Dim barSeries1 As Telerik.Reporting.BarSeries = New Telerik.Reporting.BarSeries()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.Graph1 = New Telerik.Reporting.Graph()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        'detail
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Cm(4.0R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Graph1})
        Me.detail.Name = "detail"
        'Graph1
        categoryGroup1.Groupings.Add(New Telerik.Reporting.Grouping("=Fields.FieldName"))
        categoryGroup1.Name = "categoryGroup1"
        Me.Graph1.CategoryGroups.Add(categoryGroup1)
        cartesianCoordinateSystem1.Name = "cartesianCoordinateSystem1"
        cartesianCoordinateSystem1.XAxis = New Telerik.Reporting.GraphAxis() With {.Name = "GraphAxis1", .Scale = New Telerik.Reporting.CategoryScale()}
        cartesianCoordinateSystem1.YAxis = New Telerik.Reporting.GraphAxis() With {.Name = "GraphAxis2", .Scale = New Telerik.Reporting.NumericalScale() With {.Minimum = 0}}
        Me.Graph1.CoordinateSystems.Add(cartesianCoordinateSystem1)
        Me.Graph1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0R), Telerik.Reporting.Drawing.Unit.Cm(0R))
        Me.Graph1.Name = "Graph1"
        barSeries1.CategoryGroup = categoryGroup1
        barSeries1.CoordinateSystem = cartesianCoordinateSystem1
        barSeries1.Name = "barSeries1"
        barSeries1.Y = "=Fields.TotalField"
        barSeries1.DataPointLabel = "{Fields.FieldName}: {Fields.TotalField}"
        Me.Graph1.Series.Add(barSeries1)
        Me.Graph1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(19.0R), Telerik.Reporting.Drawing.Unit.Cm(4.0R))
        'Subreport_Grafico
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.detail})
        Me.Name = "Subreport_Grafico"
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R), Telerik.Reporting.Drawing.Unit.Mm(0R))
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(19.0R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(grafico As Grafico)
        Me.Width = grafico.Width
        Me.Graph1.Width = grafico.Width
        ' With no Height set, the chart keeps its current height, which is 4 cm from
        ' InitializeComponent unless changed since; Width is always taken as given.
        Me.Graph1.Height = grafico.Height.GetValueOrDefault(Me.Graph1.Height)
        ' The detail section is sized to the chart so the subreport is exactly as tall as the bar
        ' chart.
        Me.detail.Height = Me.Graph1.Height
        ' Each entry becomes one bar: FieldName names and groups its category, TotalField gives
        ' its height on an axis starting at zero.
        Me.Graph1.DataSource = grafico.DadosDoGrafico
    End Sub

    Public Class Grafico
        Public Property Width As Unit
        ''' <summary>
        ''' Nothing until set: the callers then give it the height of the place the chart goes in.
        ''' </summary>
        Public Property Height As Unit?
        Public Property DadosDoGrafico As New List(Of Subreport_TabelaCaracterizacaoDaTurma.Tabela.Dados)
    End Class

End Class
End Namespace
