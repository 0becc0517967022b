''' <summary>
''' When the recorded version is below 28, adds one to the integer in the first attribute of the
''' first PrivateVersion element (5 becomes 6), saves, then records 28 so the bump happens only
''' once; without that element 28 is still recorded.
''' </summary>
Public Class v28_AlteraPrivateV
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run

        If VersionHelper.GetVersion(path) >= Version() Then
            'Já foi Atualizado
        Else
            Dim o As XDocument = XDocument.Load(path)
            Dim x As XElement = o.Descendants(XName.Get("PrivateVersion")).FirstOrDefault
            If x IsNot Nothing Then
                x.FirstAttribute.Value = CInt(x.FirstAttribute.Value) + 1
            End If
            o.Save(path)
            VersionHelper.SaveVersion(path, Version)
        End If

    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 28
    End Function
End Class
