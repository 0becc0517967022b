' Fills a Telerik report section that shows an optional titled table beside an optional chart,
' hiding whichever part is not supplied. SetToReport drives everything: a non-null Tabela becomes
' the report's DataSource and sets the title, total row and column headers, while a non-null
' Grafico is drawn by a nested Subreport_Grafico placed inside pnlGraph. Hidden columns and a
' hidden graph also shrink the surrounding panels. The nested Tabela classes carry the data, with
' every cell held as text.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class Subreport_TabelaGrafico

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(tabela As Tabela, grafico As Subreport_Grafico.Grafico)

        ' When tabela is Nothing, the table panel and header are hidden together, so the title,
        ' total and header settings are skipped.
        If tabela Is Nothing = False Then
            If String.IsNullOrWhiteSpace(tabela.Titulo) Then
                HideTitle()
            Else
                txtTitulo.Value = tabela.Titulo
            End If

            If Not tabela.MostraTotal Then HideTotal()

            Me.DataSource = tabela

            SetCabecalho(tabela.Cabecalho)
        Else
            HideTable()
        End If

        If grafico Is Nothing = False Then

            ' A chart with no height takes pnlGraph's numeric height value, which is read as
            ' centimetres whatever unit the panel uses.
            If grafico.Height Is Nothing Then grafico.Height = New Unit(pnlGraph.Height.Value, UnitType.Cm)

            SetGrafico(grafico)
        Else
            HideGraph()
        End If

    End Sub

    ''' <summary>
    ''' If parsing fails, result stays 0.0, so "abc" or Nothing gives 0 instead of an exception; the
    ''' text is parsed with the current culture.
    ''' </summary>
    Public Shared Function TryGetNumber(value As String) As Double

        Dim result As Double = 0.0

        Double.TryParse(value, result)

        Return result

    End Function

    Private Sub HideTitle()
        Me.ReportHeaderSection1.Visible = False
    End Sub

    Private Sub HideTable()
        Me.pnlTable.Visible = False
        Me.ReportHeaderSection1.Visible = False
    End Sub

    Private Sub HideGraph()
        Me.pnlGraph.Visible = False
        ' The panel and detail section shrink to the table's height so no blank space is left
        ' where the chart was.
        Me.pnlTable.Height = New Unit(Table1.Height.Value, UnitType.Cm)
        Me.detail.Height = New Unit(Table1.Height.Value, UnitType.Cm)
    End Sub

    Private Sub HideTotal()
        Utils.HideRowGroup(Table1, "groupTotal")
    End Sub

    Private Sub SetCabecalho(cabecalho As Tabela.InfoCabecalho)

        ' Each column is handled on its own: a shown column gets its header text, and a hidden one
        ' has its column group removed and pnlTable resized.
        If cabecalho.Col1.Mostra Then
            Me.txtCol1.Value = cabecalho.Col1.Texto
        Else
            Utils.HideColumnGroupAndResizePanel(Table1, "groupCol1", pnlTable)
        End If
        If cabecalho.Col2.Mostra Then
            txtCol2.Value = cabecalho.Col2.Texto
        Else
            Utils.HideColumnGroupAndResizePanel(Table1, "groupCol2", pnlTable)
        End If
        If cabecalho.Col3.Mostra Then
            txtCol3.Value = cabecalho.Col3.Texto
        Else
            Utils.HideColumnGroupAndResizePanel(Table1, "groupCol3", pnlTable)
        End If
        If cabecalho.Col4.Mostra Then
            txtCol4.Value = cabecalho.Col4.Texto
        Else
            Utils.HideColumnGroupAndResizePanel(Table1, "groupCol4", pnlTable)
        End If

    End Sub

    Private Sub SetGrafico(grafico As Subreport_Grafico.Grafico)

        Dim subreportGraph As New Subreport_Grafico()

        subreportGraph.SetToReport(grafico)

        ' Docking to Fill makes the chart take the whole of pnlGraph.
        Dim subReportGraficoContainer = New Telerik.Reporting.SubReport()
        subReportGraficoContainer.Docking = Telerik.Reporting.DockingStyle.Fill

        Utils.SetSubReport(subReportGraficoContainer, subreportGraph)

        Me.pnlGraph.Items.Add(subReportGraficoContainer)

    End Sub

#Region "Classes de Dados"

    Public Class Tabela

        Public Property Cabecalho As New InfoCabecalho
        Public Property LinhasDaTabela As New List(Of Linha)
        Public Property Titulo As String
        Public Property MostraTotal As Boolean

        Public Class Coluna

            Public Property Texto As String
            Public Property Mostra As Boolean

            Public Sub New()

            End Sub
            ''' <summary>
            ''' The parameterless constructor leaves Mostra False, so a default Coluna is hidden by
            ''' SetCabecalho.
            ''' </summary>
            Public Sub New(texto As String, mostra As Boolean)
                Me.Texto = texto
                Me.Mostra = mostra
            End Sub

        End Class

        Public Class InfoCabecalho

            Public Property Col1 As New Coluna
            Public Property Col2 As New Coluna
            Public Property Col3 As New Coluna
            Public Property Col4 As New Coluna

            Public Sub New()

            End Sub
            Public Sub New(col1 As Coluna, col2 As Coluna, col3 As Coluna, col4 As Coluna)
                Me.Col1 = col1
                Me.Col2 = col2
                Me.Col3 = col3
                Me.Col4 = col4
            End Sub

        End Class

        Public Class Linha

            Public Property ValorCol1 As String
            Public Property ValorCol2 As String
            Public Property ValorCol3 As String
            Public Property ValorCol4 As String

        End Class

    End Class

#End Region


End Class
End Namespace
