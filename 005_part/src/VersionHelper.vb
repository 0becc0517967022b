' Persists a migration version as the value attribute of the appSettings add element keyed
' AfterUpdateVersion, so each step can check and record whether it has already run.
Imports System.Reflection
Imports System.Xml.Linq

Friend Module VersionHelper
    Public Sub SaveVersion(configPath As String, version As Integer)
        Dim xml As XDocument = xml.Load(configPath)
        Dim x = xml.Descendants("appSettings").Descendants()
        Dim xVersion = x.FirstOrDefault(Function(xElement) xElement.@key = "AfterUpdateVersion")
        If xVersion Is Nothing Then
            ' A missing key is appended after the last appSettings descendant, then found again by
            ' re-running the lazy query.
            x.Last().AddAfterSelf(<add key="AfterUpdateVersion" value="0"></add>)
            xVersion = x.FirstOrDefault(Function(xElement) xElement.@key = "AfterUpdateVersion")
        End If
        xVersion.@value = version
        xml.Save(configPath)
    End Sub

    Public Function GetVersion(configPath As String) As Integer
        Dim xml As XDocument = xml.Load(configPath)
        Dim x = xml.Descendants("appSettings").Descendants()
        Dim xVersion = x.FirstOrDefault(Function(xElement) xElement.@key = "AfterUpdateVersion")
        ' -1 means no version was recorded, so any step numbered 0 or higher runs.
        If xVersion Is Nothing Then Return -1
        Return xVersion.@value
    End Function
End Module
