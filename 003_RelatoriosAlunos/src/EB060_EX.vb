' Partial Telerik report class that holds a read-only Configuracao field.
Namespace Relatorios.Alunos
Partial Public Class EB060_EX
	Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' ReadOnly allows assignment only here or in a constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
End Class
End Namespace
