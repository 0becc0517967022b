''' <summary>
''' Adds a request-size limit to a configuration XML file as update 8 in a chain of IUpdate steps.
''' Run first checks the version VersionHelper reports for the path, then stops if a
''' requestFiltering element already exists. Otherwise it builds a
''' system.webServer/security/requestFiltering/requestLimits tree and merges it under the
''' configuration root. It saves the file and only then records version 8, so a skipped run leaves
''' the version unchanged.
''' </summary>
Public Class v08_AddWebService
    Implements IUpdate

    Private Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig As XDocument = XDocument.Load(path)
        Dim _system_webserver = _webconfig.Descendants(XName.Get("configuration", ""))
        Dim _system_webserver_reqFiltering = _system_webserver.Descendants.FirstOrDefault(Function(x) x.Name = "requestFiltering")


        If _system_webserver_reqFiltering IsNot Nothing Then
            ' An element's ToString is its markup, which is never empty, so any requestFiltering
            ' element under configuration ends the run without saving or recording the version.
            If _system_webserver_reqFiltering.ToString() <> "" Then
                Return
            End If
        End If

        Dim _newSystemWebServer = New XElement(XName.Get("system.webServer", ""))

        Dim _newSystemWebServerSecurity = New XElement(XName.Get("security", ""))
        _newSystemWebServer.Add(_newSystemWebServerSecurity)

        Dim _newRequestFiltering = New XElement(XName.Get("requestFiltering", ""))
        _newSystemWebServerSecurity.Add(_newRequestFiltering)

        Dim _newRequestLimits = New XElement(XName.Get("requestLimits", ""))
        _newRequestLimits.Add(New XAttribute(XName.Get("maxAllowedContentLength", ""), "100000000"))

        _newRequestFiltering.Add(_newRequestLimits)

        ' LINQ to XML copies an element that already has a parent when it is added, so the merge
        ' branches below attach copies of the nested elements.
        Dim _newSystemWebServerToAdd = New XElement(_newSystemWebServer)
        Dim _configurationNode = _webconfig.Descendants(XName.Get("configuration", "")).First
        ' The section is appended as the last child of configuration, unless a system.webServer
        ' element already exists there, in which case the settings are merged into it.
        Dim _existingSystemWebServer = _configurationNode.Element(XName.Get("system.webServer", ""))
        If _existingSystemWebServer Is Nothing Then
            _configurationNode.Add(_newSystemWebServerToAdd)
        ElseIf _existingSystemWebServer.Element(XName.Get("security", "")) Is Nothing Then
            _existingSystemWebServer.Add(_newSystemWebServerSecurity)
        Else
            _existingSystemWebServer.Element(XName.Get("security", "")).Add(_newRequestFiltering)
        End If
        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Function Version() As Integer Implements IUpdate.Version
        Return 8
    End Function
End Class
