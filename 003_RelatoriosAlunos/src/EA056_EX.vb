' Declares one part of a Telerik report class that keeps a Configuracao instance.
Namespace Relatorios.Alunos
Partial Public Class EA056_EX
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' ReadOnly, so it can be assigned only in a declaration or constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace
