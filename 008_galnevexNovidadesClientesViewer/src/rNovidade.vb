' Fills one row from a Novidades item (title, optional link, optional image and text) and keeps
' the item so that clicking the image opens its bytes in a JAlteracoes popup.
Imports galnevex.API
Imports Gizmox.WebGUI.Common
Imports Gizmox.WebGUI.Forms

Class rNovidade
    Dim novidade As Novidades
    Sub Populate(n As Novidades)
        novidade = n
        lblTitulo.Text = n.Titulo

        ' Hidden first so that a reused row never keeps an earlier item's link; a null or empty
        ' DescricaoLink leaves it hidden.
        Link.Visible = False
        If Not String.IsNullOrEmpty(n.DescricaoLink) Then
            Link.Visible = True
            Link.Text = n.DescricaoLink
            Link.Url = n.Link
            Link.RegisterClientAction("open", n.Link, "_blank")
        End If

        Dim bytes = n.GetImageByteArray
        ' An empty array is treated like Nothing, so the picture box is hidden rather than given
        ' zero bytes.
        If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
            PictureBox1.Visible = True
            PictureBox1.BackgroundImage = New MilaLia.Core.Web.ImageResourceHandle(bytes, "")
        Else
            PictureBox1.Visible = False
        End If
        PictureBox1.BackgroundImageLayout = ImageLayout.Zoom

        txt.Text = n.Texto
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Using j As New JAlteracoes
            ' Populate must run first, or novidade is Nothing.
            j.Populate(novidade.GetImageByteArray)
            j.ShowPopup()
        End Using
    End Sub
End Class
