Namespace Relatorios.Alunos
Partial Public Class AN11
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shared, so one value is held for the whole process, not per report. Every AN11 instance
    ''' reads and writes the same string, and a value set while one report renders is what any other
    ''' AN11 rendering at the same time will see. It starts as Nothing until something assigns it.
    ''' </summary>
    Friend Shared valor As String

    ''' <summary>
    ''' Per-instance field, typed by the nested Formula of AN11. It has no initializer, so it is
    ''' Nothing until assigned, and any use before that point fails with a null reference.
    ''' </summary>
    Private Source As AN11.Formula

End Class
End Namespace
