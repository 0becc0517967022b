Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        Public Property FP3 As String
        Public Property FP4 As String
        Public Property FP5 As String
        Public Property FP6 As String
        Public Property FP7 As String
        Public Property FP8 As String
        Public Property FP9 As String
        Public Property FP10 As String
        Public Property FP11 As String
        Public Property FP12 As String
        Public Property FP13 As String
        Public Property FP14 As String
        Public Property FP15 As String
        Public Property FP16 As String
        Public Property FP17 As String
        Public Property FP18 As String
        Public Property FP19 As String
        Public Property FP20 As String
        Public Property FP21 As String

    End Class

End Class
End Namespace
