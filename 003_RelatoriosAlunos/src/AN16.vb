Namespace Relatorios.Alunos
Partial Public Class AN16
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Shared, so there is one copy per application domain, not one per report. Every AN16 instance
    ''' reads and writes the same string. A value set while one report is built is still there when
    ''' the next report starts, until something overwrites it. Two reports rendered at the same time
    ''' in one process share it too. It starts as Nothing until the first assignment.
    ''' </summary>
    Friend Shared valor As String
    ''' <summary>
    ''' Declared with no initializer, so it is Nothing when the object is built until some code
    ''' assigns it. Any member that uses it must run after that assignment or it will throw
    ''' NullReferenceException.
    ''' </summary>
    Private Source As AN16.Formula

End Class
End Namespace
