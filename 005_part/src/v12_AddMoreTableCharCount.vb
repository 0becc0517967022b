''' <summary>
''' Replaces the named basicHttpBinding entry with a fully specified one as update 12. The new
''' entry's readerQuotas set maxNameTableCharCount to 999999999, and the entry also raises the
''' buffer and message size limits. The string 999999999 in the existing entry's markup is how a
''' later run recognises that the replacement has already been made. The new element is built in
''' full first, then copied, and the copy takes the old entry's place.
''' </summary>
Public Class v12_AddMoreTableCharCount
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If
        Dim _webconfig = XDocument.Load(path)
        Dim _system_serviceModel_bindings_basicHttpBinding = _webconfig.Descendants(XName.Get("system.serviceModel", "")).Elements(XName.Get("bindings", "")).Elements(XName.Get("basicHttpBinding", "")).Descendants
        ' Every descendant of basicHttpBinding is searched, so a nested element with this name
        ' would also match. If no binding has this name the result is Nothing, and the ToString
        ' call below throws before anything is saved.
        Dim _system_serviceModel_bindings_basicHttpBinding_SIGE3WebServiceSoap = _system_serviceModel_bindings_basicHttpBinding.FirstOrDefault(Function(x) x.@name = "SIGE3WebServiceSoap")
        Dim _newSIGE3WebServiceSoapBinding = New XElement(XName.Get("binding", ""))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("name", ""), "SIGE3WebServiceSoap"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("closeTimeout", ""), "00:01:00"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("openTimeout", ""), "00:01:00"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("receiveTimeout", ""), "00:10:00"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("sendTimeout", ""), "00:01:00"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("allowCookies", ""), "false"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("bypassProxyOnLocal", ""), "false"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("hostNameComparisonMode", ""), "StrongWildcard"))
        ' maxBufferSize and maxReceivedMessageSize are both 100000000 bytes, the same figure as
        ' the request limit in update 8. Buffered transfer needs the two values to agree.
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("maxBufferSize", ""), "100000000"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("maxBufferPoolSize", ""), "524288"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("maxReceivedMessageSize", ""), "100000000"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("messageEncoding", ""), "Text"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("textEncoding", ""), "utf-8"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("transferMode", ""), "Buffered"))
        _newSIGE3WebServiceSoapBinding.Add(New XAttribute(XName.Get("useDefaultWebProxy", ""), "true"))

        Dim _newReaderQuotas = New XElement(XName.Get("readerQuotas", ""))
        _newReaderQuotas.Add(New XAttribute(XName.Get("maxDepth", ""), "32"))
        _newReaderQuotas.Add(New XAttribute(XName.Get("maxStringContentLength", ""), "8192"))
        _newReaderQuotas.Add(New XAttribute(XName.Get("maxArrayLength", ""), "16384"))
        _newReaderQuotas.Add(New XAttribute(XName.Get("maxBytesPerRead", ""), "4096"))
        ' The other quotas keep their usual default values. This one is raised, and its value is
        ' the marker searched for before replacing.
        _newReaderQuotas.Add(New XAttribute(XName.Get("maxNameTableCharCount", ""), "999999999"))

        _newSIGE3WebServiceSoapBinding.Add(_newReaderQuotas)

        Dim _newSecurity = New XElement(XName.Get("security", ""))
        _newSecurity.Add(New XAttribute(XName.Get("mode", ""), "None"))
        Dim _newTransport = New XElement(XName.Get("transport", ""))
        _newTransport.Add(New XAttribute(XName.Get("clientCredentialType", ""), "None"))
        _newTransport.Add(New XAttribute(XName.Get("proxyCredentialType", ""), "None"))
        _newTransport.Add(New XAttribute(XName.Get("realm", ""), ""))
        _newSecurity.Add(_newTransport)
        Dim _newMessage = New XElement(XName.Get("message", ""))
        _newMessage.Add(New XAttribute(XName.Get("clientCredentialType", ""), "UserName"))
        _newMessage.Add(New XAttribute(XName.Get("algorithmSuite", ""), "Default"))
        _newSecurity.Add(_newMessage)

        _newSIGE3WebServiceSoapBinding.Add(_newSecurity)

        ' The copy is what gets swapped in, and the built element stays unattached.
        Dim _newSIGE3WebServiceSoapBindingToAdd = New XElement(_newSIGE3WebServiceSoapBinding)

        ' The test looks at the whole serialized entry. So 999999999 in any attribute, not only
        ' maxNameTableCharCount, counts as already done and returns without saving or recording
        ' version 12.
        If _system_serviceModel_bindings_basicHttpBinding_SIGE3WebServiceSoap.ToString.Contains("999999999") Then
            Return
        Else
            ' ReplaceWith keeps the old entry's position among its siblings. It drops any
            ' attributes or children of the old entry that the new one lacks.
            _system_serviceModel_bindings_basicHttpBinding_SIGE3WebServiceSoap.ReplaceWith(_newSIGE3WebServiceSoapBindingToAdd)
        End If

        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 12
    End Function
End Class
