Imports System.Drawing
Imports System.IO
Imports galnevex.NovidadesClientesViewer
Imports Gizmox.WebGUI.Hosting
Imports SWF = System.Windows.Forms

Public Class NewsCardTests

    ''' <summary>
    ''' Novidades and rNovidade are reached by name through this assembly and used late-bound, so
    ''' their members are resolved at run time.
    ''' </summary>
    Private Shared ReadOnly Viewer As Reflection.Assembly = GetType(Loader).Assembly

    ''' <summary>A news item as the site sends it, with a 40x30 PNG as its Base64 image when withImage.</summary>
    Private Shared Function Item(descricaoLink As String, withImage As Boolean) As Object
        Dim n As Object = Activator.CreateInstance(Viewer.GetType("galnevex.NovidadesClientesViewer.Novidades"))
        n.Titulo = "Novas pautas"
        n.Link = "https://noticias.example/pautas"
        n.DescricaoLink = descricaoLink
        n.Texto = "As pautas passam a ser exportadas."
        ' An empty Imagem means no picture; the second test checks that it hides the PictureBox.
        n.Imagem = ""
        If withImage Then
            ' The bitmap is saved as PNG and Base64-encoded, the form the card decodes. Its 40x30
            ' size is compared with the popup's image at the end.
            Using bmp As New Bitmap(40, 30), ms As New MemoryStream()
                bmp.Save(ms, Imaging.ImageFormat.Png)
                n.Imagem = Convert.ToBase64String(ms.ToArray())
            End Using
        End If
        Return n
    End Function

    ''' <summary>Shows the card, filled with the item, on a page of its own and hands the window on.</summary>
    Private Shared Sub ShowCard(item As Object, ParamArray handlers As Action(Of SWF.Form)())
        ' True allows a non-public constructor.
        Dim card As Object = Activator.CreateInstance(Viewer.GetType("galnevex.NovidadesClientesViewer.rNovidade"), True)
        card.Populate(item)
        Using page As New Gizmox.WebGUI.Forms.Form With {.Size = New Size(1000, 300)}
            page.Controls.Add(card)
            ' Drive's window count must equal the handler count, so each handler met exactly one
            ' window and no extra window opened.
            Assert.Equal(handlers.Length, Ui.Drive(Sub() page.ShowDialog(), handlers))
        End Using
    End Sub

    <Fact>
    Public Sub Card_ShowsTheItem_AndItsPictureOpensFullSizeUntilClicked()
        ' The host is kept so the test can read the client actions that the link click queues.
        Dim host = WebHost.BeginRequest("http://localhost/inicial.wgx")
        Dim pictureSize As Size
        ShowCard(Item("Ver mais", True),
            Sub(page)
                Assert.Equal("Novas pautas", Ui.Find(page, "lblTitulo").Text)
                Assert.Equal("As pautas passam a ser exportadas.", Ui.Find(page, "txt").Text)
                Dim link = CType(Ui.Find(page, "Link"), Gizmox.WebGUI.Forms.LinkLabel)
                Assert.True(link.Visible)
                Assert.Equal("Ver mais", link.Text)
                Ui.ClickOn(link)
                ' Clicking the link records a single open action for its URL in a new browser
                ' window.
                Assert.Equal({"open", "https://noticias.example/pautas", "_blank"}, host.ClientActions.Single())
                ' Clicking the picture opens the full-size popup, which Drive hands to the second
                ' handler.
                Ui.ClickOn(Ui.Find(page, "PictureBox1"))
                page.Close()
            End Sub,
            Sub(popup)
                Dim picture = Ui.Find(popup, "PictureBox1")
                ' The image is the background of the picture's first child control.
                pictureSize = picture.Controls(0).BackgroundImage.Size
                Ui.ClickOn(picture)
            End Sub)
        ' 40x30 is the bitmap built in Item, so the popup shows it at its own size.
        Assert.Equal(New Size(40, 30), pictureSize)
    End Sub

    <Fact>
    Public Sub Card_WithoutLinkTextOrImage_HidesLinkAndPicture()
        WebHost.BeginRequest("http://localhost/inicial.wgx")
        ShowCard(Item("", False),
            Sub(page)
                ' An empty DescricaoLink hides the link and an empty Imagem hides the picture,
                ' while the text stays visible.
                Assert.False(Ui.Find(page, "Link").Visible)
                Assert.False(Ui.Find(page, "PictureBox1").Visible)
                Assert.True(Ui.Find(page, "txt").Visible)
                page.Close()
            End Sub)
    End Sub

End Class
