''' <summary>
''' Points the handler mapped to *.wgx under system.web/httpHandlers at a different handler type, as
''' update 10.
''' </summary>
Public Class v10_HTTPHandlersToCore
    Implements IUpdate

    Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)
        ' First throws when no *.wgx handler exists, so nothing is saved or recorded. Overwriting
        ' the type attribute means a repeat run cannot duplicate it.
        Dim _system_web_httpHandlers_wgxRouter = _webconfig.Descendants(XName.Get("system.web", "")).Elements(XName.Get("httpHandlers", "")).Descendants.First(Function(x) x.@path = "*.wgx")

        _system_web_httpHandlers_wgxRouter.@type = "MilaLia.Core.Web.WgxRouter, MilaLia.Core.Web"

        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Function Version() As Integer Implements IUpdate.Version
        Return 10
    End Function

End Class
