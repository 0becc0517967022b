' Migration step 2 makes sure the config file has location entries for index.html and
' app/index.html that disable caching through response headers and static-content settings. Each
' entry is added only when no location with that exact path exists anywhere under configuration,
' so existing entries are left as they are. The document is saved before version 2 is recorded,
' because the version write loads and saves the file itself.
Imports System.Xml.Linq

Public Class v02_Cache
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run
        ' Returns at once when version 2 or later is already recorded.
        If VersionHelper.GetVersion(path) >= Me.Version() Then Return
        Dim xml = XDocument.Load(path)
        Dim configurations = xml.Descendants("configuration")
        ' Path match is exact and case-sensitive, so a location for Index.html would not count.
        Dim xLocation = configurations.Descendants().FirstOrDefault(Function(x) x.Name = "location" AndAlso x.Attribute("path") IsNot Nothing AndAlso x.Attribute("path").Value = "index.html")
        If xLocation Is Nothing Then
            Dim xLocationNew = <location path="index.html">
                                   <system.webServer>
                                       <httpProtocol>
                                           <customHeaders>
                                               <add name="Cache-Control" value="max-age=0, no-cache, no-store, must-revalidate"></add>
                                               <add name="Pragma" value="no-cache"></add>
                                               <add name="Expires" value="0"></add>
                                           </customHeaders>
                                       </httpProtocol>
                                       <staticContent>
                                           <clientCache cacheControlMode="DisableCache"/>
                                       </staticContent>
                                   </system.webServer>
                               </location>
            xLocation = New XElement(xLocationNew)
            ' Appended as the last child of the first configuration element; First throws if the
            ' file has none.
            configurations.First().Add(xLocation)
        End If

        ' Same check for the app/index.html path, independent of the first, so either entry can be
        ' added alone.
        Dim xLocationIndex = configurations.Descendants().FirstOrDefault(Function(x) x.Name = "location" AndAlso x.Attribute("path") IsNot Nothing AndAlso x.Attribute("path").Value = "app/index.html")
        If xLocationIndex Is Nothing Then
            Dim xLocationNew = <location path="app/index.html">
                                   <system.webServer>
                                       <httpProtocol>
                                           <customHeaders>
                                               <add name="Cache-Control" value="max-age=0, no-cache, no-store, must-revalidate"></add>
                                               <add name="Pragma" value="no-cache"></add>
                                               <add name="Expires" value="0"></add>
                                           </customHeaders>
                                       </httpProtocol>
                                       <staticContent>
                                           <clientCache cacheControlMode="DisableCache"/>
                                       </staticContent>
                                   </system.webServer>
                               </location>
            xLocationIndex = New XElement(xLocationNew)
            configurations.First().Add(xLocationIndex)
        End If
        ' Saving after SaveVersion would overwrite the recorded version with this in-memory copy.
        xml.Save(path)
        VersionHelper.SaveVersion(path, Version())
    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 2
    End Function
End Class
