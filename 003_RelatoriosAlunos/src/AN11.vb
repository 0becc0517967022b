Namespace Relatorios.Alunos
Partial Public Class AN11
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It starts as Nothing
    ''' until something assigns it.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' Per-instance field, typed by the nested Formula of AN11. It has no initializer, so it is
    ''' Nothing until assigned, and any use before that point fails with a null reference.
    ''' </summary>
    Private Source As AN11.Formula

End Class
End Namespace
