Namespace Relatorios.Alunos
Partial Public Class AN11_2025
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Because this field is Shared, there is one copy for the whole application domain, not one
    ''' per report. Every AN11_2025 instance reads and writes the same string. A value set while one
    ''' report renders is still there for the next, and reports built at the same time on different
    ''' threads see each other's writes. It holds Nothing until it is first assigned.
    ''' </summary>
    Friend Shared valor As String

    ''' <summary>
    ''' This field is per instance and Private, so only code in this class can reach it. It holds
    ''' Nothing until assigned, and any member access on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private Source As Formula

End Class
End Namespace
