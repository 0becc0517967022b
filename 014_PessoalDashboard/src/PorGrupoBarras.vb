' Shows the expenses-by-group bar chart by handing the dashboard's per-group data to an ASPX page
' hosted in graficoBarrasPorGrupo. Populate picks the title and colour. SimpleBarChart stores the
' chart settings in session under a fresh GUID and passes that GUID to the page in its URL.
Imports MilaLia.Core.DAO
Imports MilaLia.Core.DAO.DashBoard_BD
Imports GraphCashe = MilaLia.Core.Interface.ViewTransporte.Grafic
Public Class PorGrupoBarras
    Private dtSource As Dashboard

    Private Const Cor As String = "colors:['#70ad47']"

    Public Sub Populate(ByVal source As Dashboard)
        SimpleBarChart(graficoBarrasPorGrupo, source.dataSourceDespesaPorGrupoBarras, "Despesas por grupo (" & "€" & ")", Cor)
    End Sub


    Private Sub SimpleBarChart(ByVal container As Gizmox.WebGUI.Forms.Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        ' Each call gets a new GUID, so every chart has its own session entry. The entry is filled
        ' before Path is set and Update runs, because the page reads its settings by ID_Graf.
        Dim GrafID As String = Guid.NewGuid.ToString()
        SessionH.GrafSession(GrafID) = New GraphCashe()
        SessionH.GrafSession(GrafID).DataSource = dtSource
        SessionH.GrafSession(GrafID).Titutlo = titulo
        SessionH.GrafSession(GrafID).Cor = cor
        SessionH.GrafSession(GrafID).GWidth = container.Width
        SessionH.GrafSession(GrafID).GHeight = container.Height

        container.Path = "WebComponent/Graph/Despesa/GraficoBarrasPorGrupo.aspx?ID_Graf=" & GrafID

        container.Update()
    End Sub

End Class
