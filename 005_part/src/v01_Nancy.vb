' Migration step 1 edits a config file in place: it removes the httpHandlers and handlers sections
' when they have children and redirects Newtonsoft.Json to 7.0.0.0. The assemblyBinding namespace
' is stripped from the raw text before parsing and restored after saving, then version 1 is
' recorded.
Imports System.IO
Imports System.Text
Imports System.Xml.Linq

Public Class v01_Nancy
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        ' Skips when the stored version is already 1 or higher.
        If VersionHelper.GetVersion(path) >= Me.Version() Then Return
        Try
            Dim s As String = File.ReadAllText(path, Encoding.UTF8)
            ' Without the namespace, the unqualified names queried below match assemblyBinding and
            ' its children.
            s = s.Replace("<assemblyBinding xmlns=""urn:schemas-microsoft-com:asm.v1"">", "<assemblyBinding>")
            File.WriteAllText(path, s, Encoding.UTF8)
        Catch
        End Try
        Dim xml As XDocument = xml.Load(path)
        Dim httpHandlers = xml.Descendants("system.web").Elements("httpHandlers")
        If httpHandlers.Descendants.Any Then httpHandlers.Remove()
        Dim handlers = xml.Descendants("system.webServer").Elements("handlers")
        If handlers.Descendants.Any Then handlers.Remove()

        ' Only the first assemblyBinding is scanned; with none, an empty sequence skips the loop.
        For Each xElement In If(xml.Descendants("runtime").
            Elements("assemblyBinding").
            FirstOrDefault()?.
            Elements("dependentAssembly"), Enumerable.Empty(Of System.Xml.Linq.XElement)())

            If xElement.Elements("assemblyIdentity").@name <> "Newtonsoft.Json" Then Continue For

            xElement.Elements("bindingRedirect").@oldVersion = "0.0.0.0-7.0.0.0"
            xElement.Elements("bindingRedirect").@newVersion = "7.0.0.0"
        Next

        ' Saved before SaveVersion, which reloads the file from disk.
        xml.Save(path)
        Try
            Dim s As String = File.ReadAllText(path, Encoding.UTF8)
            s = s.Replace("<assemblyBinding>", "<assemblyBinding xmlns=""urn:schemas-microsoft-com:asm.v1"">")
            File.WriteAllText(path, s, Encoding.UTF8)
        Catch
        End Try
        VersionHelper.SaveVersion(path, Version())
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 1
    End Function
End Class
