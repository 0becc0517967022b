''' <summary>
''' Rewrites a config file's database credentials when its recorded version is below 27, then
''' records 27 so later runs skip it. AlterKeys and AlterConn each load and save the file, so
''' AlterConn sees what AlterKeys wrote, and the version is saved only after both return. Both
''' replace eight spellings of one user-id and password pair (Id/ID, dbuser/Dbuser, with or without
''' trailing semicolon) by cnninovaraz, semicolon forms first so that semicolon goes too. AlterKeys
''' edits the first appSettings entry keyed conexaoutilizadores and the first keyed
''' conexaoinovarcontabilidade, keys compared lowercased; AlterConn edits every connectionString
''' attribute under connectionStrings.
''' </summary>
Public Class v27_ChangeCnnBD
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run

        If VersionHelper.GetVersion(path) >= Version() Then
            'Já foi Atualizado
        Else
            'Preciso atualizar
            AlterKeys(path)
            AlterConn(path)
            VersionHelper.SaveVersion(path, Version)
        End If

    End Sub

    Private Sub AlterKeys(path As String)

        Dim o As XDocument = XDocument.Load(path)

        '////////////////////////////// APPSETTINGS
        Dim xElmList As IEnumerable(Of XElement) = o.Descendants(XName.Get("appSettings"))

        Dim x As XElement = xElmList.Descendants.FirstOrDefault(Function(y) y.@key.ToLower = "conexaoutilizadores")
        If x IsNot Nothing Then
            x.@value = Replace(x.@value, "User Id=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@value = Replace(x.@value, "User Id=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@value = Replace(x.@value, "User ID=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@value = Replace(x.@value, "User ID=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@value = Replace(x.@value, "User Id=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@value = Replace(x.@value, "User ID=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@value = Replace(x.@value, "User Id=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@value = Replace(x.@value, "User ID=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
        End If

        Dim y2 As XElement = xElmList.Descendants.FirstOrDefault(Function(y) y.@key.ToLower = "conexaoinovarcontabilidade")
        If y2 IsNot Nothing Then
            y2.@value = Replace(y2.@value, "User Id=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User Id=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User ID=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User ID=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User Id=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User ID=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User Id=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            y2.@value = Replace(y2.@value, "User ID=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
        End If

        o.Save(path)

    End Sub

    Private Sub AlterConn(path As String)

        Dim o As XDocument = XDocument.Load(path)

        Dim xElmList As IEnumerable(Of XElement) = o.Descendants(XName.Get("connectionStrings")).Descendants

        For Each x As XElement In xElmList
            x.@connectionString = Replace(x.@connectionString, "User Id=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User Id=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User ID=dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User ID=Dbuser; Password=YOUR_PASSWORD;", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User Id=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User ID=dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User Id=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
            x.@connectionString = Replace(x.@connectionString, "User ID=Dbuser; Password=YOUR_PASSWORD", "cnninovaraz")
        Next

        o.Save(path)

    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 27
    End Function
End Class
