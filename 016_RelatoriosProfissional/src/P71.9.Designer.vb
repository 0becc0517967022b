Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P71
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados

            Public Property Nome As String
            Public Property NumProcesso As Integer

            Public Property T_FJ As Integer
            Public Property T_FI As Integer
            Public Property T_FT As Integer

            Public Property FJ_1 As Integer
            Public Property FI_1 As Integer
            Public Property FT_1 As Integer

            Public Property FJ_2 As Integer
            Public Property FI_2 As Integer
            Public Property FT_2 As Integer

            Public Property FJ_3 As Integer
            Public Property FI_3 As Integer
            Public Property FT_3 As Integer

            Public Property FJ_4 As Integer
            Public Property FI_4 As Integer
            Public Property FT_4 As Integer

            Public Property FJ_5 As Integer
            Public Property FI_5 As Integer
            Public Property FT_5 As Integer

            Public Property FJ_6 As Integer
            Public Property FI_6 As Integer
            Public Property FT_6 As Integer

            Public Property FJ_7 As Integer
            Public Property FI_7 As Integer
            Public Property FT_7 As Integer

            Public Property FJ_8 As Integer
            Public Property FI_8 As Integer
            Public Property FT_8 As Integer

            Public Property FJ_9 As Integer
            Public Property FI_9 As Integer
            Public Property FT_9 As Integer

            Public Property FJ_10 As Integer
            Public Property FI_10 As Integer
            Public Property FT_10 As Integer

            Public Property FJ_11 As Integer
            Public Property FI_11 As Integer
            Public Property FT_11 As Integer

            Public Property FJ_12 As Integer
            Public Property FI_12 As Integer
            Public Property FT_12 As Integer

            Public Property FJ_13 As Integer
            Public Property FI_13 As Integer
            Public Property FT_13 As Integer

            Public Property FJ_14 As Integer
            Public Property FI_14 As Integer
            Public Property FT_14 As Integer

            Public Property FJ_15 As Integer
            Public Property FI_15 As Integer
            Public Property FT_15 As Integer

            Public Property FJ_16 As Integer
            Public Property FI_16 As Integer
            Public Property FT_16 As Integer

            Public Property FJ_17 As Integer
            Public Property FI_17 As Integer
            Public Property FT_17 As Integer

            Public Property FJ_18 As Integer
            Public Property FI_18 As Integer


        End Class

    End Class

End Class
