' Checks once, on construction, whether a web service reports news for an app, and keeps the
' answer; OpenViewer later shows the service's viewer page for that app in a modal dialog only if
' that answer was true.
Imports System.Net
Imports galnevex.Blazor.Gizmox
Imports MilaLia.Core.Shared
Imports RestSharp

Imports Gizmox.WebGUI.Common.Resources
Imports MilaLia.Core.Web
Imports galnevex.API.InovarAlunos

Public Class Loader
    Implements IDisposable

    Private _temNovidades As Boolean
    Private _app As AppItem

    Private siteURL As String = "https://localhost:7113"

    Public Sub New(appItem As AppItem)
        _app = appItem
        ' Any exception, or a status other than OK, leaves the flag False, so OpenViewer shows
        ' nothing.
        Try
            Dim client As New RestClient(siteURL)
            Dim req As New RestRequest("/temnovidades/" & appItem, Method.GET)
            Dim res = client.Execute(Of Boolean)(req)
            If res.StatusCode = HttpStatusCode.OK Then
                _temNovidades = res.Data
            End If
        Catch ex As Exception
        End Try
    End Sub

    Public Function GetUrl() As String
        ' The app item is sent as its integer value in the app parameter.
        Return BlazorRequests.Negotiator.BuildUrl(siteURL & "/visualizador", New With {.app = CInt(_app)})
    End Function

    Public Sub OpenViewer()
        If Not _temNovidades Then
            Exit Sub
        End If
        ' Using disposes the dialog once ShowDialog returns.
        Using j As New JNovidades
            j.Populate(GetUrl)
            j.ShowDialog()
        End Using
    End Sub

    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If

            disposedValue = True
        End If
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
