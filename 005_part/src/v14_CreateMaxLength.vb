''' <summary>
''' Replaces any httpRuntime settings under system.web with a single element that holds a 600-second
''' execution timeout and a request length limit, as update 14. SaveMaxRequestLength loads, edits
''' and saves the file, and Run records the version only after it returns.
''' </summary>
Public Class v14_CreateMaxLength
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If
        SaveMaxRequestLength(path)
        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Private Sub SaveMaxRequestLength(path As String)
        Dim _webconfig = XDocument.Load(path)

        Dim _RuntimeWsConf = New XElement(XName.Get("httpRuntime", ""))
        _RuntimeWsConf.Add(New XAttribute(XName.Get("executionTimeout", ""), "600"))
        ' maxRequestLength is in kilobytes: 100000000 bytes expressed in KB.
        _RuntimeWsConf.Add(New XAttribute(XName.Get("maxRequestLength", ""), (100000000 \ 1024).ToString()))

        ' Integer division makes the limit 97656 KB. Multiplied back by 1024 that is 99999744
        ' bytes, just under the 100000000-byte limit from update 8.
        Dim _RuntimeWsConfToAdd = New XElement(_RuntimeWsConf)

        ' Removing first keeps a repeat run from leaving two httpRuntime elements. Attributes of
        ' the old element are lost, not merged.
        _webconfig.Descendants(XName.Get("system.web", "")).Elements(XName.Get("httpRuntime", "")).Remove()

        Dim _httpRuntimeNode = _webconfig.Descendants(XName.Get("system.web", "")).First

        _httpRuntimeNode.Add(_RuntimeWsConfToAdd)

        _webconfig.Save(path)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 14
    End Function
End Class
