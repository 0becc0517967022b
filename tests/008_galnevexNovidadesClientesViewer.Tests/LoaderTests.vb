Imports galnevex.NovidadesClientesViewer
Imports Gizmox.WebGUI.Hosting
Imports MilaLia.Core.Shared
Imports SWF = System.Windows.Forms

Public Class LoaderTests

    <Fact>
    Public Sub OpenViewer_WithNews_ShowsTheAppsViewerUntilItsXIsClicked()
        WebHost.BeginRequest("http://localhost/inicial.wgx")
        Using site As New NewsSite.NewsSite(7113, AppItem.PESSOAL)
            site.TrustInThisProcess()
            Dim shown As String = Nothing
            Using loader As New Loader(AppItem.PESSOAL)
                ' Drive runs OpenViewer blocking and hands its one window to the handler. The
                ' handler reads the viewer's address from the HtmlBox and clicks the X label to
                ' close it, and the returned 1 is the number of windows that opened.
                Dim opened = Ui.Drive(Sub() loader.OpenViewer(),
                    Sub(w)
                        shown = CType(Ui.Find(w, "Panel2"), Gizmox.WebGUI.Forms.HtmlBox).Url
                        Ui.ClickOn(Ui.Find(w, "Label2"))
                    End Sub)
                Assert.Equal(1, opened)
            End Using
            ' tk is {"app":N} as JSON in Base64, N being PESSOAL's number.
            Dim tk = Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("{""app"":" & CInt(AppItem.PESSOAL) & "}"))
            Assert.Equal("https://localhost:7113/visualizador?tk=" & tk, shown)
            ' Exactly one request reached the site, asking whether this app has news.
            Assert.Equal({"/temnovidades/" & CInt(AppItem.PESSOAL)}, site.Requests)
            ' Closing through the X leaves no form open.
            Assert.Empty(SWF.Application.OpenForms)
        End Using
    End Sub

    <Fact>
    Public Sub OpenViewer_OpensNothing_WhenTheSiteHasNoNewsOrFails()
        ' The site serves news for REP only, so the PESSOAL loader's question finds none and no
        ' window opens, though the request is still made.
        Using site As New NewsSite.NewsSite(7113, AppItem.REP)
            site.TrustInThisProcess()
            Using loader As New Loader(AppItem.PESSOAL)
                Assert.Equal(0, Ui.Drive(Sub() loader.OpenViewer()))
            End Using
            Assert.Equal({"/temnovidades/" & CInt(AppItem.PESSOAL)}, site.Requests)
        End Using
        ' The site is down now: the question fails and nothing opens either.
        Using loader As New Loader(AppItem.REP)
            ' No exception from the failed request reaches the test, and the count stays 0.
            Assert.Equal(0, Ui.Drive(Sub() loader.OpenViewer()))
        End Using
    End Sub

End Class
