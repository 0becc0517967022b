' Partial Telerik report class that carries a read-only configuration object.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting
Imports MilaLia.Reporting.Classes

Namespace Relatorios.Alunos
Partial Public Class S016EX
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Can only be assigned during construction; otherwise it stays Nothing.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace
