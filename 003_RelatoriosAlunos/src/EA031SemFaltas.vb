Namespace Relatorios.Alunos
Partial Public Class EA031SemFaltas
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Shared makes this a single value for the whole application domain, not one per report. Every
    ''' EA031SemFaltas object in the process reads and writes the same string. A value assigned for
    ''' one rendering is still there for the next, and any report rendered at the same time sees it
    ''' too. It is Nothing until some code assigns it.
    ''' </summary>
    Friend Shared valor As String
    ''' <summary>
    ''' At class level, Dim declares a Private field, so only code inside this class can use Source.
    ''' It is an instance field, so unlike valor each report object has its own.
    ''' </summary>
    Dim Source As Formula
End Class

End Namespace
