''' <summary>
''' Exposes one shared Escola instance; the private constructor blocks instantiation.
''' </summary>
Public Class DadosComuns

    Public Shared Property Escola As MyCache.Escola = New MyCache.Escola()

    Private Sub New()
    End Sub


End Class
