''' <summary>
''' Deletes every machineKey element directly under any system.web element and records update 13. A
''' file that has none is still saved and marked.
''' </summary>
Public Class v13_RemoveMachineKey
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        If Not VersionHelper.GetVersion(path) < Me.Version Then
            Return
        End If

        Dim _webconfig = XDocument.Load(path)
        Dim _machineKey = _webconfig.Descendants(XName.Get("system.web", "")).Elements(XName.Get("machineKey", ""))

        _machineKey.Remove()
        _webconfig.Save(path)

        VersionHelper.SaveVersion(path, Me.Version)
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 13
    End Function
End Class
