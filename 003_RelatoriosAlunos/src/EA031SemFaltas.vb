Namespace Relatorios.Alunos
Partial Public Class EA031SemFaltas
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It is Nothing until some
    ''' code assigns it.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' At class level, Dim declares a Private field, so only code inside this class can use Source.
    ''' It is an instance field, so unlike valor each report object has its own.
    ''' </summary>
    Dim Source As Formula
End Class

End Namespace
