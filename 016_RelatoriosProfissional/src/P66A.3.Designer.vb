Partial Public Class P66A
    Inherits Telerik.Reporting.Report
    Partial Public Class Formula

        Public Property Presenca6() As String

        Public Property Presenca7() As String

        Public Property Presenca8() As String

        Public Property Presenca9() As String

        Public Property Presenca10() As String

        Public Property Presenca11() As String

        Public Property Presenca12() As String
    End Class
End Class
