''' <summary>
''' Renders expenses per school as a pie chart with seven hex colours. Populate passes
''' dataSourceDespesaPorEscolaCircular to SimpleBarChart. SimpleBarChart fills a new GraphCashe in
''' SessionH.GrafSession under a fresh GUID key with the data, title, colours and container size. It
''' then sets the AspPageBox path to GraficoCircularPorEscola.aspx with the key as ID_Graf and
''' refreshes it.
''' </summary>
Public Class PorEscola

    Dim dtSource As Dashboard
    Private Const Cor As String = "colors:['#4e7932','#5a8b39', '#639a3f', '#6da845', '#bad7a6', '#cde2be', '#ddebd3']"

    Public Sub Populate(ByVal source As Dashboard)

        SimpleBarChart(graficoCircularPorEscola, source.dataSourceDespesaPorEscolaCircular, "Despesas por escola (€)", Cor)

    End Sub


    Private Sub SimpleBarChart(ByVal container As Gizmox.WebGUI.Forms.Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        Dim chave As String = Guid.NewGuid.ToString
        SessionH.GrafSession(chave) = New GraphCashe
        SessionH.GrafSession(chave).DataSource = dtSource
        SessionH.GrafSession(chave).Titutlo = titulo
        SessionH.GrafSession(chave).Cor = cor
        SessionH.GrafSession(chave).GWidth = container.Width
        SessionH.GrafSession(chave).GHeight = container.Height
        container.Path = "WebComponent/Graph/Despesa/GraficoCircularPorEscola.aspx?ID_Graf=" & chave
        container.Update()
    End Sub


End Class
