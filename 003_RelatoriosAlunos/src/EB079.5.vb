' Extends the nested Formula class of the Telerik report EB079 with twelve string auto-properties,
' paired as F and N for each number from 14 through 19.
Namespace Relatorios.Alunos
Partial Public Class EB079
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula

        ''' <summary>
        ''' Unset properties stay Nothing.
        ''' </summary>
        Public Property F14() As String
        Public Property N14() As String
        Public Property F15() As String
        Public Property N15() As String
        Public Property F16() As String
        Public Property N16() As String
        Public Property F17() As String
        Public Property N17() As String
        Public Property F18() As String
        Public Property N18() As String
        Public Property F19() As String
        Public Property N19() As String

    End Class

End Class
End Namespace
