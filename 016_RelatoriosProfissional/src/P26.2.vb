' Extends the P26 Telerik report with a nested partial Formula class whose eleven Double
' auto-properties each default to zero and hold numeric values.
Imports System.Drawing
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core

Partial Public Class P26
    Inherits Telerik.Reporting.Report

#Region "Formulas"
    Partial Public Class Formula
        Public Property H4 As Double
        Public Property H5 As Double
        Public Property H6 As Double
        Public Property H7 As Double
        Public Property H8 As Double
        Public Property H9 As Double
        Public Property H10 As Double
        Public Property H11 As Double
        Public Property H12 As Double
        ''' <summary>
        ''' TTotal and HTotal are stored like the others; this class does not derive them from H4
        ''' through H12.
        ''' </summary>
        Public Property TTotal As Double
        Public Property HTotal As Double
    End Class
#End Region
End Class
