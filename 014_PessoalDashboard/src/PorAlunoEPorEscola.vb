''' <summary>
''' Renders expenses per school as a bar chart in a single colour. Populate passes
''' dataSourceDespesaPorAlunoEPorEscola to SimpleBarChart. SimpleBarChart stores the data, title,
''' colour and container size in a new GraphCashe under a fresh GUID key in SessionH.GrafSession. It
''' then loads GraficoBarrasPorAlunoEPorEscola.aspx with that key as ID_Graf and calls Update.
''' </summary>
Public Class PorAlunoEPorEscola

    Dim dtSource As Dashboard
    Private Const Cor As String = "colors:['#70ad47']"

    Public Sub Populate(ByVal source As Dashboard)

        SimpleBarChart(graficoBarrasPorAlunoEPorEscola, source.dataSourceDespesaPorAlunoEPorEscola, "Despesas por escola (€)", Cor)

    End Sub


    Private Sub SimpleBarChart(ByVal container As Gizmox.WebGUI.Forms.Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        Dim chave As String = Guid.NewGuid.ToString
        SessionH.GrafSession(chave) = New GraphCashe
        SessionH.GrafSession(chave).DataSource = dtSource
        SessionH.GrafSession(chave).Titutlo = titulo
        SessionH.GrafSession(chave).Cor = cor
        SessionH.GrafSession(chave).GWidth = container.Width
        SessionH.GrafSession(chave).GHeight = container.Height
        container.Path = "WebComponent/Graph/Despesa/GraficoBarrasPorAlunoEPorEscola.aspx?ID_Graf=" & chave
        container.Update()
    End Sub

End Class
