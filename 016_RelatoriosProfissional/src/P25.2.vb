Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Reporting.Data
Imports System.Windows.Forms
Imports MilaLia.Reporting

Partial Public Class P25
    Inherits Report

    Partial Public Class Formula
        ''' <summary>
        ''' Plain auto-properties with no checks; every figure reads 0 until assigned.
        ''' </summary>
        Public Property T11 As Double
        Public Property T12 As Double


        ''' <summary>
        ''' Twelve independent values; nothing here recomputes HTotal from them, so each must be set
        ''' separately.
        ''' </summary>
        Public Property H1 As Double
        Public Property H2 As Double
        Public Property H3 As Double
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double


        Public Property TTotal As Double
        Public Property HTotal As Double
    End Class

End Class
