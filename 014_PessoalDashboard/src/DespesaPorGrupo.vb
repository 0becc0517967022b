' Renders the expense-by-group pie chart. Populate passes the source's circular group data to
' SimpleBarChart. SimpleBarChart stores the data, title, colours and container size in a new
' GraphCashe in SessionH.GrafSession, then points the AspPageBox at GraficoCircularPorGrupo.aspx.
Imports InovarDal
Public Class DespesaPorGrupo

    Dim dtSource As Dashboard
    Private Const Cor As String = "colors:['#4e7932','#5a8b39', '#639a3f', '#6da845', '#bad7a6', '#cde2be', '#ddebd3']"

    Public Sub Populate(ByVal source As Dashboard)

        SimpleBarChart(graficoCircularPorGrupo, source.dataSourceDespesaPorGrupoCircular, "Despesas por grupo (€)", Cor)

    End Sub

    Private Sub SimpleBarChart(ByVal container As Gizmox.WebGUI.Forms.Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        ' Each call gets a fresh GUID key, which is sent as ID_Graf, so each render's entry stays
        ' separate from earlier ones.
        Dim chave As String = Guid.NewGuid.ToString
        SessionH.GrafSession(chave) = New GraphCashe
        SessionH.GrafSession(chave).DataSource = dtSource
        SessionH.GrafSession(chave).Titutlo = titulo
        SessionH.GrafSession(chave).Cor = cor
        SessionH.GrafSession(chave).GWidth = container.Width
        SessionH.GrafSession(chave).GHeight = container.Height
        container.Path = "WebComponent/Graph/Despesa/GraficoCircularPorGrupo.aspx?ID_Graf=" & chave
        container.Update()
    End Sub
End Class
