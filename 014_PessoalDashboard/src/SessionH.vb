''' <summary>
''' Exposes a per-session dictionary of cached chart data keyed by chart ID. The getter creates and
''' stores an empty one on first use, so reads never return Nothing.
''' </summary>
Public Class SessionH
    Public Shared Property GrafSession() As Dictionary(Of String, GraphCashe)
        Get
            If System.Web.HttpContext.Current.Session("i9.Dashboard.GraphSession") Is Nothing Then
                System.Web.HttpContext.Current.Session("i9.Dashboard.GraphSession") = New Dictionary(Of String, GraphCashe)()
            End If
            Return CType(System.Web.HttpContext.Current.Session("i9.Dashboard.GraphSession"), Dictionary(Of String, GraphCashe))
        End Get
        Set(value As Dictionary(Of String, GraphCashe))
            System.Web.HttpContext.Current.Session("i9.Dashboard.GraphSession") = value
        End Set
    End Property
End Class
