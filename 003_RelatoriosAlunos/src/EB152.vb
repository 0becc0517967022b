' Partial Telerik report class holding a private list of Source items.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Stays Nothing until something assigns it.
    ''' </summary>
    Dim MySource As List(Of Source)

End Class
End Namespace
