Partial Public Class P71b
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados
            Public Property MR_23 As Integer
            Public Property MR_24 As Integer
            Public Property MR_25 As Integer
            Public Property MR_26 As Integer
            Public Property MR_27 As Integer
            Public Property MR_28 As Integer
            Public Property MR_29 As Integer
            Public Property MR_30 As Integer
        End Class

    End Class

End Class
