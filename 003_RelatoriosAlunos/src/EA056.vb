' Declares part of a Telerik report class holding a group header section, a group footer section
' and a read-only Configuracao field.
Imports MilaLia.Core
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EA056
    Inherits Telerik.Reporting.Report

    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

    ''' <summary>
    ''' ReadOnly, so it can be assigned only in its declaration or a constructor of this class.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao

End Class
End Namespace
