' Declares, inside the P36 Telerik report class, a string-only row type made of three parallel
' year blocks plus totals, and a two-member enum.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P36
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Plain data row with only auto-properties and no logic; every value is held as String, so
    ''' numbers must be formatted before assignment and parsed back before any arithmetic.
    ''' </summary>
    Public Class Formula
        Public Property Disciplina As String

        ''' <summary>
        ''' The Ano1, Ano2 and Ano3 blocks repeat the same seven suffixes in the same order.
        ''' </summary>
        Public Property Ano1P1 As String
        Public Property Ano1P2 As String
        Public Property Ano1P3 As String
        Public Property Ano1P4 As String
        Public Property Ano1MC As String
        Public Property Ano1MR As String
        Public Property Ano1Total As String

        Public Property Ano2P1 As String
        Public Property Ano2P2 As String
        Public Property Ano2P3 As String
        Public Property Ano2P4 As String
        Public Property Ano2MC As String
        Public Property Ano2MR As String
        Public Property Ano2Total As String

        Public Property Ano3P1 As String
        Public Property Ano3P2 As String
        Public Property Ano3P3 As String
        Public Property Ano3P4 As String
        Public Property Ano3MC As String
        Public Property Ano3MR As String
        Public Property Ano3Total As String

        ''' <summary>
        ''' These four totals sit outside the year blocks, and nothing in the class derives them
        ''' from the per-year values.
        ''' </summary>
        Public Property TotalInjustificadas As String
        Public Property TotalFaltas As String
        Public Property MaximoInj As String
        Public Property MaximoTotal As String

    End Class

    ''' <summary>
    ''' The brackets only escape the identifiers, and with no explicit values the members are 0 and
    ''' 1.
    ''' </summary>
    Public Enum TipoRelatorio
        [P036]
        [P036b]
    End Enum

End Class
