' Extends the report's nested partial Formula class with fifteen Double properties, HorasTurma5
' through HorasTurma19, that carry values through the report.
Partial Public Class P34
    Inherits Telerik.Reporting.Report

#Region "Formula"

    Partial Public Class Formula
        ''' <summary>
        ''' Each property is auto-implemented with a public setter and starts at 0.0, so an
        ''' unassigned one reads as zero rather than failing.
        ''' </summary>
        Public Property HorasTurma5 As Double
        Public Property HorasTurma6 As Double
        Public Property HorasTurma7 As Double
        Public Property HorasTurma8 As Double
        Public Property HorasTurma9 As Double
        Public Property HorasTurma10 As Double
        Public Property HorasTurma11 As Double
        Public Property HorasTurma12 As Double
        Public Property HorasTurma13 As Double
        Public Property HorasTurma14 As Double
        Public Property HorasTurma15 As Double
        Public Property HorasTurma16 As Double
        Public Property HorasTurma17 As Double
        Public Property HorasTurma18 As Double
        Public Property HorasTurma19 As Double
    End Class

#End Region

End Class
