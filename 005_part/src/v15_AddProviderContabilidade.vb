''' <summary>
''' Appends a provider entry tied to the ContabilidadeCnnStr connection string to the first
''' SubSonicService/providers element, as update 15. Provider loads, edits and saves the file, and
''' Run then records the version. The connection string it names is added by update 18.
''' </summary>
Public Class v15_AddProviderContabilidade
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Provider(path)

        VersionHelper.SaveVersion(path, Me.Version)

    End Sub

    Private Sub Provider(path As String)
        Dim _webconfig = XDocument.Load(path)


        Dim _newProviderNode = New XElement(XName.Get("add", ""))
        _newProviderNode.Add(New XAttribute(XName.Get("name", ""), "SubSonicProviderContabilidade"))
        _newProviderNode.Add(New XAttribute(XName.Get("type", ""), "SubSonic.SqlDataProvider, SubSonic"))
        _newProviderNode.Add(New XAttribute(XName.Get("connectionStringName", ""), "ContabilidadeCnnStr"))

        Dim _newProviderToAdd = New XElement(_newProviderNode)

        ' First throws if the providers section is absent, leaving the version unrecorded. No
        ' duplicate check is made.
        Dim _ProvidersNode = _webconfig.Descendants(XName.Get("SubSonicService", "")).Elements(XName.Get("providers", "")).First

        _ProvidersNode.Add(_newProviderToAdd)

        _webconfig.Save(path)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 15
    End Function
End Class
