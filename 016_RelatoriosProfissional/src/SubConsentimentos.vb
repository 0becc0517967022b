''' <summary>
''' The consents asked of the guardian, each with the answer given.
''' </summary>
Partial Public Class SubConsentimentos
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Class Consentimento
        Public Property Descricao As String
        Public Property Resposta As String
    End Class

    Public Sub SetConsentimentos(ByVal consentimentos As List(Of Consentimento))
        DataSource = consentimentos
    End Sub

End Class
