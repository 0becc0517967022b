''' <summary>
''' Registers TelerikWebRequestFilteringModule in a config file's system.webServer modules when the
''' recorded version is below 29, then records 29. Work creates a modules element in the first
''' system.webServer if none exists, the added empty string giving it explicit start and end tags,
''' and queries it again. If any element under modules already has that name attribute, Work returns
''' without saving, yet Run still records 29; otherwise it appends an add element with name and type
''' to the first modules element and saves.
''' </summary>
Public Class v29_TelerikWebUIHttpModule
    Implements IUpdate

    Public Sub Run(path As String) Implements IUpdate.Run

        If VersionHelper.GetVersion(path) >= Version() Then
            'Já foi Atualizado
        Else
            Work(path)
            VersionHelper.SaveVersion(path, Version)
        End If

    End Sub

    Private Sub Work(configPath As String)

        Dim d As XDocument = XDocument.Load(configPath)

        'Seleciona o system.webServer
        Dim initElmList As IEnumerable(Of XElement) = d.Descendants(XName.Get("system.webServer"))

        'Seleciona os modules
        Dim xElmList As IEnumerable(Of XElement) = initElmList.Descendants(XName.Get("modules"))

        If xElmList Is Nothing OrElse Not xElmList.Any() Then

            'modules nao existe, vamos cria-lo dentro do system.webServer
            Dim x As XElement = initElmList.First
            Dim e As XElement = New XElement(XName.Get("modules"))
            e.Add("")
            x.Add(e)

            xElmList = initElmList.Descendants(XName.Get("modules"))

        End If

        If xElmList.Descendants().Any(Function(x) x.@name = "TelerikWebRequestFilteringModule") Then
            'Se já existir, não deve criar.
            Exit Sub
        Else

            'vou adicionar no final
            Dim x As XElement = xElmList.First()
            Dim item As XElement = New XElement(XName.Get("add"))
            item.Add(New XAttribute("name", "TelerikWebRequestFilteringModule"))
            item.Add(New XAttribute("type", "Pessoal.TelerikWebUI.TelerikWebRequestFilteringModule"))
            x.Add(item)
        End If

        d.Save(configPath)

    End Sub

    Public Function Version() As Integer Implements IUpdate.Version
        Return 29
    End Function
End Class
