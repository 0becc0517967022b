''' <summary>
''' Adds a provider entry named SubSonicProvider, with its own connection string name, to the first
''' SubSonicService/providers element as update 17. It follows the same steps as update 15, written
''' inline in Run.
''' </summary>
Public Class v17_CreateSubSonicProvider
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)

        Dim _newProviderNode = New XElement(XName.Get("add", ""))
        _newProviderNode.Add(New XAttribute(XName.Get("name", ""), "SubSonicProvider"))
        _newProviderNode.Add(New XAttribute(XName.Get("type", ""), "SubSonic.SqlDataProvider,SubSonic"))
        _newProviderNode.Add(New XAttribute(XName.Get("connectionStringName", ""), "TruncaturaProfissionalCnnStr"))

        Dim _newProviderToAdd = New XElement(_newProviderNode)
        ' As in update 15, First throws when there is no providers section, and only the version
        ' gate stops the entry from being appended again.
        Dim _ProvidersNode = _webconfig.Descendants(XName.Get("SubSonicService", "")).Elements(XName.Get("providers", "")).First

        _ProvidersNode.Add(_newProviderToAdd)

        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 17
    End Function

End Class
