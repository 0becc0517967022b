Partial Public Class P71
    Inherits Telerik.Reporting.Report
    Public Class FI
        Public Property FI_1 As String
        Public Property FI_2 As String
        Public Property FI_3 As String
        Public Property FI_4 As String
        Public Property FI_5 As String
        Public Property FI_6 As String
        Public Property FI_7 As String
        Public Property FI_8 As String
        Public Property FI_9 As String
        Public Property FI_10 As String
        Public Property FI_11 As String
        Public Property FI_12 As String
        Public Property FI_13 As String
        Public Property FI_14 As String
        Public Property FI_15 As String
        Public Property FI_16 As String
        Public Property FI_17 As String
        Public Property FI_18 As String
        Public Property FI_19 As String
        Public Property FI_20 As String
        Public Property FI_21 As String
        Public Property FI_22 As String
        Public Property FI_23 As String
        Public Property FI_24 As String
        Public Property FI_25 As String
        Public Property FI_26 As String
        Public Property FI_27 As String
        Public Property FI_28 As String
        Public Property FI_29 As String
        Public Property FI_30 As String
    End Class

    Public Class FJFI
        Public Property FJFI_1 As String
        Public Property FJFI_2 As String
        Public Property FJFI_3 As String
        Public Property FJFI_4 As String
        Public Property FJFI_5 As String
        Public Property FJFI_6 As String
        Public Property FJFI_7 As String
        Public Property FJFI_8 As String
        Public Property FJFI_9 As String
        Public Property FJFI_10 As String
        Public Property FJFI_11 As String
        Public Property FJFI_12 As String
        Public Property FJFI_13 As String
        Public Property FJFI_14 As String
        Public Property FJFI_15 As String
        Public Property FJFI_16 As String
        Public Property FJFI_17 As String
        Public Property FJFI_18 As String
        Public Property FJFI_19 As String
        Public Property FJFI_20 As String
        Public Property FJFI_21 As String
        Public Property FJFI_22 As String
        Public Property FJFI_23 As String
        Public Property FJFI_24 As String
        Public Property FJFI_25 As String
        Public Property FJFI_26 As String
        Public Property FJFI_27 As String
        Public Property FJFI_28 As String
        Public Property FJFI_29 As String
        Public Property FJFI_30 As String
    End Class

    Partial Public Class Tempo
        Public Property TTempos_1 As String
        Public Property TTempos_2 As String
    End Class
End Class
