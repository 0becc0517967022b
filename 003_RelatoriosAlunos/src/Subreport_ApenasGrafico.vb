' Lays chart subreports out in this report's detail section. SetToReport sets or hides the title
' and sizes each chart, then SetGrafico wraps each chart in its own docked Subreport_Grafico.
Namespace Relatorios.Alunos
Partial Public Class Subreport_ApenasGrafico
    Public Sub New()
        'Must call InitializeComponent();
        InitializeComponent()
    End Sub

#Region " SetToReport "
    Public Sub SetToReport(graficos As List(Of Subreport_Grafico.Grafico), titulo As String, Optional umPorLinha As Boolean = False)
        ' A null or whitespace title hides the whole report header section.
        If (String.IsNullOrWhiteSpace(titulo)) Then
            HideTitle()
        Else
            txtTitulo.Value = titulo
        End If

        If (graficos IsNot Nothing AndAlso graficos.Any()) Then
            ' The charts share 19 cm. Four charts side by side get 19 / 4 = 4.75 cm each, while
            ' umPorLinha gives each chart the full 19 cm.
            Dim totalGraficos As Integer = If(umPorLinha, 1, graficos.Count)
            Dim width = New Telerik.Reporting.Drawing.Unit(19 / totalGraficos, Telerik.Reporting.Drawing.UnitType.Cm)

            For Each grafico In graficos
                grafico.Width = width

                ' Only a missing height is filled, using the detail section's height.
                If (grafico.Height Is Nothing) Then grafico.Height = Me.detail.Height

                SetGrafico(grafico, umPorLinha)
            Next
        End If
    End Sub
#End Region

    Private Sub HideTitle()
        Me.ReportHeaderSection1.Visible = False
    End Sub

    Private Sub SetGrafico(grafico As Subreport_Grafico.Grafico, Optional umPorLinha As Boolean = False)
        Dim subreport = New Subreport_Grafico()
        subreport.SetToReport(grafico)

        ' Top docking stacks the charts one per line, while Left docking places them side by side
        ' in the order they were added.
        Dim objSubreport = New Telerik.Reporting.SubReport() With {.Docking = If(umPorLinha, Telerik.Reporting.DockingStyle.Top,
                                                                                         Telerik.Reporting.DockingStyle.Left)}
        Utils.SetSubReport(objSubreport, subreport)

        Me.detail.Items.Add(objSubreport)
    End Sub

End Class
End Namespace
