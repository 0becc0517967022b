Imports Gizmox.WebGUI.Forms

Public Class AnalogoEscolaSecundariaX
    Private dtSource As Dashboard
    Const Cor = "colors:['#70ad47']"

    Public Sub Populate(ByVal source As Dashboard, ByVal escolaSecundariaX As String)
        SimpleBarChart(graficoBarrasAnalogoEscolaSecundaria, source.dataSourceDespesaAnalogaEscola, "Despesa análoga - " + escolaSecundariaX + " (€)", Cor)
    End Sub

    ''' <summary>
    ''' Each call stores its data under a new GUID key, so repeated calls add session entries
    ''' instead of overwriting one.
    ''' </summary>
    Private Sub SimpleBarChart(ByVal container As Hosts.AspPageBox, ByVal dtSource As List(Of GraphCashe.Info), ByVal titulo As String, ByVal cor As String)
        'create a random ID
        Dim id As System.Guid = System.Guid.NewGuid()
        'create a new session variable that contain the object (data source)

        SessionH.GrafSession.Item(id.ToString) = New GraphCashe
        SessionH.GrafSession.Item(id.ToString).DataSource = dtSource
        SessionH.GrafSession.Item(id.ToString).Titutlo = titulo
        SessionH.GrafSession.Item(id.ToString).Cor = cor
        ' Size is read from the box at this moment, so resize it before calling Populate or the
        ' chart will not fit the box.
        SessionH.GrafSession.Item(id.ToString).GWidth = container.Width
        SessionH.GrafSession.Item(id.ToString).GHeight = container.Height

        '//setting the ASPPageBox property path to the new ID
        container.Path = "WebComponent/Graph/Despesa/GraficoBarrasAnalogoEscolaSecundaria.aspx?ID_Graf=" + id.ToString()

        '//calling the update method
        container.Update()

    End Sub
End Class
