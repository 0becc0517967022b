''' <summary>
''' Registers a handler for the Telerik web resource path under system.web/httpHandlers as update
''' 11. Both branches build the same add element and differ only in where they attach it. No check
''' for an existing entry is made, so only the version gate stops a second copy.
''' </summary>
Public Class v11_AddHandlerTelerik
    Implements IUpdate

    Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)
        Dim _system_web_httpHandlers = _webconfig.Descendants(XName.Get("system.web", "")).Elements(XName.Get("httpHandlers", ""))

        Dim _system_web_httpHandlers_add As XElement
        ' When the httpHandlers elements have no descendants, the entry goes inside the last
        ' httpHandlers element. Last throws if there is none.
        If _system_web_httpHandlers.Descendants.Count = 0 Then
            Dim _system_web_httpHandlers_last = _system_web_httpHandlers.Last

            _system_web_httpHandlers_add = New XElement(XName.Get("add", ""))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("path", ""), "Telerik.Web.UI.WebResource.axd"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("type", ""), "Telerik.Web.UI.WebResource"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("verb", ""), "*"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("validate", ""), "false"))

            _system_web_httpHandlers_last.Add(_system_web_httpHandlers_add)

        Else

            ' Otherwise the entry is placed right after the last descendant in document order, at
            ' that descendant's depth, which is deeper than a direct child if that node is nested.
            Dim _system_web_httpHandlers_descendants_last = _system_web_httpHandlers.Descendants.Last


            _system_web_httpHandlers_add = New XElement(XName.Get("add", ""))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("path", ""), "Telerik.Web.UI.WebResource.axd"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("type", ""), "Telerik.Web.UI.WebResource"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("verb", ""), "*"))
            _system_web_httpHandlers_add.Add(New XAttribute(XName.Get("validate", ""), "false"))

            _system_web_httpHandlers_descendants_last.AddAfterSelf(_system_web_httpHandlers_add)
        End If

        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Function Version() As Integer Implements IUpdate.Version
        Return 11
    End Function
End Class
