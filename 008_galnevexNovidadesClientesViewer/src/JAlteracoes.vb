' Displays an image given as raw bytes, zoomed to fit the picture box with its aspect ratio kept;
' clicking the picture closes and disposes the form.
Imports Gizmox.WebGUI.Common.Resources
Imports Gizmox.WebGUI.Forms
Imports MilaLia.Core.Web

Public Class JAlteracoes

    Public Sub Populate(img As Byte())
        PictureBox1.BackgroundImage = New ImageResourceHandle(img, "")
        PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
