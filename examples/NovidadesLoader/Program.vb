Imports galnevex.NovidadesClientesViewer
Imports Gizmox.WebGUI.Hosting
Imports MilaLia.Core.Shared

''' <summary>
''' Does the web app's part for the "what's new" popup: on a page of the app, New Loader(app) asks
''' the news site (here the stand-in on 127.0.0.1:7113, with news for PESSOAL) and OpenViewer opens
''' the news window when there is news. Argument: the app (default PESSOAL). The window stays until
''' its X is clicked, or for the seconds given as a second argument.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim app = If(args.Length > 0, CType([Enum].Parse(GetType(AppItem), args(0)), AppItem), AppItem.PESSOAL)
        Using site As New NewsSite.NewsSite(7113, AppItem.PESSOAL)
            site.TrustInThisProcess()
            WebHost.BeginRequest("http://localhost/inicial.wgx")
            If args.Length > 1 Then
                Dim timer As New System.Windows.Forms.Timer With {.Interval = CInt(args(1)) * 1000}
                AddHandler timer.Tick, Sub() System.Windows.Forms.Application.OpenForms(0).Close()
                timer.Start()
            End If
            Using loader As New Loader(app)
                Console.WriteLine("Viewer address: " & loader.GetUrl())
                loader.OpenViewer()
            End Using
            Console.WriteLine("Asked the news site: " & String.Join(", ", site.Requests))
        End Using
    End Sub
End Module
