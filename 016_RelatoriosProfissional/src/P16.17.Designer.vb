Partial Public Class P16
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados

            Public Property A4 As String

            Public Property A5 As String

            Public Property A6 As String

            Public Property A7 As String

            Public Property A8 As String

            Public Property A9 As String

            Public Property A10 As String

            Public Property A11 As String

            Public Property A12 As String

            Public Property A13 As String

            Public Property A14 As String

            Public Property A15 As String

            Public Property A16 As String

            Public Property A17 As String

            Public Property A18 As String

            Public Property A19 As String

            Public Property A20 As String

            Public Property A21 As String

            Public Property A22 As String

            Public Property A23 As String

            Public Property A24 As String

            Public Property A25 As String

            Public Property A26 As String

            Public Property A27 As String

            Public Property A28 As String

            Public Property A29 As String

            Public Property A30 As String

            Public Property A31 As String

        End Class

    End Class

End Class
