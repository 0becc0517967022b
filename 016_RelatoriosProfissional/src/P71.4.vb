' Declares, inside the Telerik report class P71, a nested Formula.Dados holder of Int32
' auto-properties named by a letter pair and a numeric suffix, with no logic of its own.
Partial Public Class P71
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados

            ''' <summary>
            ''' Suffix 18 has only FT_18; there is no FJ_18 or FI_18, so code that walks the
            ''' suffixes must treat 18 separately.
            ''' </summary>
            Public Property FT_18 As Int32
            ''' <summary>
            ''' From suffix 19 on, each suffix has an FJ, FI and FT property. Each starts at 0 until
            ''' it is set, so an unset value looks the same as a stored zero.
            ''' </summary>
            Public Property FJ_19 As Int32
            Public Property FI_19 As Int32
            Public Property FT_19 As Int32

            Public Property FJ_20 As Int32
            Public Property FI_20 As Int32
            Public Property FT_20 As Int32

            Public Property FJ_21 As Int32
            Public Property FI_21 As Int32
            Public Property FT_21 As Int32

            Public Property FJ_22 As Int32
            Public Property FI_22 As Int32
            Public Property FT_22 As Int32

            Public Property FJ_23 As Int32
            Public Property FI_23 As Int32
            Public Property FT_23 As Int32

            Public Property FJ_24 As Int32
            Public Property FI_24 As Int32
            Public Property FT_24 As Int32

            Public Property FJ_25 As Int32
            Public Property FI_25 As Int32
            Public Property FT_25 As Int32

            Public Property FJ_26 As Int32
            Public Property FI_26 As Int32
            Public Property FT_26 As Int32

            Public Property FJ_27 As Int32
            Public Property FI_27 As Int32
            Public Property FT_27 As Int32

            Public Property FJ_28 As Int32
            Public Property FI_28 As Int32
            Public Property FT_28 As Int32

            Public Property FJ_29 As Int32
            Public Property FI_29 As Int32
            Public Property FT_29 As Int32

            Public Property FJ_30 As Int32
            Public Property FI_30 As Int32
            ''' <summary>
            ''' Suffix 30 is the last one declared; each suffix from 19 to 30 has all three
            ''' properties.
            ''' </summary>
            Public Property FT_30 As Int32


        End Class

    End Class


End Class
