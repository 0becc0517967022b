Imports Gizmox.WebGUI.Forms

Public Class AnalogoPorGrupoPessoalNaoDocente
    Private dtSource As Dashboard
    Const Cor = "colors:['#70ad47']"

    Public Sub Populate(ByVal source As Dashboard, ByVal Titulo As String)
        SimpleBarChart(graficoBarrasAnalogoPorGrupoPessoalNaoDocente, source.dataSourceDespesaAnalogaPorGrupoPessoalNaoDocente, "Despesa análoga por grupo - " + Titulo + " (€)", Cor)
    End Sub

    ''' <summary>
    ''' A fresh GUID key per call means every Populate adds its own session entry rather than
    ''' replacing an earlier one.
    ''' </summary>
    Private Sub SimpleBarChart(ByVal container As Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        'create a random ID
        Dim id As System.Guid = System.Guid.NewGuid()
        'create a new session variable that contain the object (data source)

        SessionH.GrafSession.Item(id.ToString) = New GraphCashe
        SessionH.GrafSession.Item(id.ToString).DataSource = dtSource
        SessionH.GrafSession.Item(id.ToString).Titutlo = titulo
        SessionH.GrafSession.Item(id.ToString).Cor = cor
        ' Width and height are copied now; a later resize of the box does not reach the chart
        ' until Populate runs again.
        SessionH.GrafSession.Item(id.ToString).GWidth = container.Width
        SessionH.GrafSession.Item(id.ToString).GHeight = container.Height

        '//setting the ASPPageBox property path to the new ID
        container.Path = "WebComponent/Graph/Despesa/GraficoBarrasAnalogoPorGrupoPessoalNaoDocente.aspx?ID_Graf=" + id.ToString()

        '//calling the update method
        container.Update()

    End Sub
End Class
