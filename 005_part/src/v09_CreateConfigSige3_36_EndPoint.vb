''' <summary>
''' Adds a named SOAP client endpoint under system.serviceModel/client as update 9, and skips the
''' file when an endpoint with that name is already there. The endpoint refers to the
''' basicHttpBinding configuration of the same name, which update 12 later replaces.
''' </summary>
Public Class v09_CreateConfigSige3_36_EndPoint
    Implements IUpdate

    Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)
        Dim _system_servicemodel_client = _webconfig.Descendants(XName.Get("system.serviceModel", "")).Elements(XName.Get("client", "")).Descendants
        ' The search covers every descendant of client, not only direct children. A name match
        ' returns early without recording version 9.
        Dim _system_servicemodel_client_endpoint = _system_servicemodel_client.FirstOrDefault(Function(x) x.@name = "SIGE3WebServiceSoap")
        If _system_servicemodel_client_endpoint IsNot Nothing Then
            Return
        End If

        Dim _newEndpoint = New XElement(XName.Get("endpoint", ""))
        _newEndpoint.Add(New XAttribute(XName.Get("address", ""), "http://192.168.1.4/sige3webservice36/SIGE3WebService.asmx"))
        _newEndpoint.Add(New XAttribute(XName.Get("binding", ""), "basicHttpBinding"))
        _newEndpoint.Add(New XAttribute(XName.Get("bindingConfiguration", ""), "SIGE3WebServiceSoap"))
        _newEndpoint.Add(New XAttribute(XName.Get("contract", ""), "Sige3ws36.SIGE3WebServiceSoap"))
        _newEndpoint.Add(New XAttribute(XName.Get("name", ""), "SIGE3WebServiceSoap"))
        Dim _newEndPointToAdd = New XElement(_newEndpoint)
        ' First throws when no system.serviceModel/client element exists, so the file must already
        ' have one. The copy made above is the element that gets attached.
        Dim _system_servicemodel_client_ToAdd = _webconfig.Descendants(XName.Get("system.serviceModel", "")).Elements(XName.Get("client", "")).First
        _system_servicemodel_client_ToAdd.Add(_newEndPointToAdd)
        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Function Version() As Integer Implements IUpdate.Version
        Return 9
    End Function
End Class
