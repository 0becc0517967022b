' Holds one record of report data in Dados, a flat set of auto-implemented properties nested
' inside Formula within the Telerik report class P71b. Each instance carries a String Nome, an
' Integer NumProcesso and five T_ prefixed Integers. It also holds the numbered Integer series FJ,
' FI and FT from 1 to 30, MC from 1 to 30 and MR from 1 to 22. No member computes or checks
' anything, so every value is exactly what the code filling the instance assigns.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P71b
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Partial Public Class Dados


            ''' <summary>
            ''' Does nothing beyond base construction, so a new instance starts with Nome as Nothing
            ''' and every Integer property at 0 until assigned. An unset count therefore reads the
            ''' same as a real zero.
            ''' </summary>
            Public Sub New()
                MyBase.New()
            End Sub


            ''' <summary>
            ''' Nome is the only String member, so code formatting it should allow for Nothing when
            ''' it was never set.
            ''' </summary>
            Public Property Nome As String

            ''' <summary>
            ''' No range check is made here, so any Int32 value is accepted, including 0 and
            ''' negatives.
            ''' </summary>
            Public Property NumProcesso As Integer

            ''' <summary>
            ''' The five T_ totals are stored independently, and nothing here derives them from the
            ''' numbered properties. For example, setting FJ_1 = 2 and FJ_2 = 3 leaves T_FJ at 0
            ''' unless it is assigned 5 explicitly, so the filling code must keep each total in step
            ''' with its series.
            ''' </summary>
            Public Property T_FJ As Integer
            Public Property T_FI As Integer
            Public Property T_FT As Integer
            Public Property T_MC As Integer
            Public Property T_MR As Integer

            ''' <summary>
            ''' From here FJ, FI and FT come in triples that share a numeric suffix, so suffix 1
            ''' groups FJ_1, FI_1 and FT_1. With no array or indexer, an extra index means adding
            ''' all three properties by hand, and code reaching them by name must match the suffix
            ''' exactly.
            ''' </summary>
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
            Public Property FT_18 As Integer

            Public Property FJ_19 As Integer
            Public Property FI_19 As Integer
            Public Property FT_19 As Integer

            Public Property FJ_20 As Integer
            Public Property FI_20 As Integer
            Public Property FT_20 As Integer

            Public Property FJ_21 As Integer
            Public Property FI_21 As Integer
            Public Property FT_21 As Integer

            Public Property FJ_22 As Integer
            Public Property FI_22 As Integer
            Public Property FT_22 As Integer

            Public Property FJ_23 As Integer
            Public Property FI_23 As Integer
            Public Property FT_23 As Integer

            Public Property FJ_24 As Integer
            Public Property FI_24 As Integer
            Public Property FT_24 As Integer

            Public Property FJ_25 As Integer
            Public Property FI_25 As Integer
            Public Property FT_25 As Integer

            Public Property FJ_26 As Integer
            Public Property FI_26 As Integer
            Public Property FT_26 As Integer

            Public Property FJ_27 As Integer
            Public Property FI_27 As Integer
            Public Property FT_27 As Integer

            Public Property FJ_28 As Integer
            Public Property FI_28 As Integer
            Public Property FT_28 As Integer

            Public Property FJ_29 As Integer
            Public Property FI_29 As Integer
            Public Property FT_29 As Integer

            ''' <summary>
            ''' Index 30 ends the FJ/FI/FT triples; a 31st group has no property to hold it.
            ''' </summary>
            Public Property FJ_30 As Integer
            Public Property FI_30 As Integer
            Public Property FT_30 As Integer

            ''' <summary>
            ''' MC_1 to MC_30 form a single series of thirty Integers with no triple grouping; T_MC
            ''' is not computed from them.
            ''' </summary>
            Public Property MC_1 As Integer

            Public Property MC_2 As Integer

            Public Property MC_3 As Integer

            Public Property MC_4 As Integer

            Public Property MC_5 As Integer

            Public Property MC_6 As Integer

            Public Property MC_7 As Integer

            Public Property MC_8 As Integer

            Public Property MC_9 As Integer

            Public Property MC_10 As Integer

            Public Property MC_11 As Integer

            Public Property MC_12 As Integer

            Public Property MC_13 As Integer

            Public Property MC_14 As Integer

            Public Property MC_15 As Integer

            Public Property MC_16 As Integer

            Public Property MC_17 As Integer

            Public Property MC_18 As Integer

            Public Property MC_19 As Integer

            Public Property MC_20 As Integer

            Public Property MC_21 As Integer

            Public Property MC_22 As Integer

            Public Property MC_23 As Integer

            Public Property MC_24 As Integer

            Public Property MC_25 As Integer

            Public Property MC_26 As Integer

            Public Property MC_27 As Integer

            Public Property MC_28 As Integer

            Public Property MC_29 As Integer

            Public Property MC_30 As Integer

            ''' <summary>
            ''' The MR series runs only from MR_1 to MR_22, and T_MR beside it is likewise set
            ''' independently.
            ''' </summary>
            Public Property MR_1 As Integer

            Public Property MR_2 As Integer

            Public Property MR_3 As Integer

            Public Property MR_4 As Integer

            Public Property MR_5 As Integer

            Public Property MR_6 As Integer

            Public Property MR_7 As Integer

            Public Property MR_8 As Integer

            Public Property MR_9 As Integer

            Public Property MR_10 As Integer

            Public Property MR_11 As Integer

            Public Property MR_12 As Integer

            Public Property MR_13 As Integer

            Public Property MR_14 As Integer

            Public Property MR_15 As Integer

            Public Property MR_16 As Integer

            Public Property MR_17 As Integer

            Public Property MR_18 As Integer

            Public Property MR_19 As Integer

            Public Property MR_20 As Integer

            Public Property MR_21 As Integer

            ''' <summary>
            ''' MR_22 is the last property of Dados. Like every other property it is read-write, so
            ''' any holder of the instance can overwrite it after filling.
            ''' </summary>
            Public Property MR_22 As Integer


        End Class

    End Class
End Class
