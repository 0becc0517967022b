' Extends a Telerik Reporting report class and nests two plain data holders, FJFI and Tempo, each
' carrying thirty string properties numbered 1 to 30, plus an empty nested NomeDisciplina class.
' The holders have no logic or validation, and every property is Nothing until a caller assigns
' it.
Partial Public Class P71b
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds thirty independent string slots as auto-implemented properties, distinguished only by
    ''' their numeric suffix; a slot left unset reads as Nothing rather than an empty string.
    ''' </summary>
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

    ''' <summary>
    ''' Has the same shape as FJFI, with thirty auto-implemented string properties TTempos_1 through
    ''' TTempos_30, but nothing in either class links them, so matching FJFI_n with TTempos_n is up
    ''' to whoever fills them.
    ''' </summary>
    Public Class Tempo

        Public Property TTempos_1 As String
        Public Property TTempos_2 As String
        Public Property TTempos_3 As String
        Public Property TTempos_4 As String
        Public Property TTempos_5 As String
        Public Property TTempos_6 As String
        Public Property TTempos_7 As String
        Public Property TTempos_8 As String
        Public Property TTempos_9 As String
        Public Property TTempos_10 As String
        Public Property TTempos_11 As String
        Public Property TTempos_12 As String
        Public Property TTempos_13 As String
        Public Property TTempos_14 As String
        Public Property TTempos_15 As String
        Public Property TTempos_16 As String
        Public Property TTempos_17 As String
        Public Property TTempos_18 As String
        Public Property TTempos_19 As String
        Public Property TTempos_20 As String
        Public Property TTempos_21 As String
        Public Property TTempos_22 As String
        Public Property TTempos_23 As String
        Public Property TTempos_24 As String
        Public Property TTempos_25 As String
        Public Property TTempos_26 As String
        Public Property TTempos_27 As String
        Public Property TTempos_28 As String
        Public Property TTempos_29 As String
        ''' <summary>
        ''' The numbering stops at 30 in both classes, so an index such as 31 has no matching
        ''' property in either.
        ''' </summary>
        Public Property TTempos_30 As String

    End Class

    Partial Public Class NomeDisciplina

    End Class

End Class
