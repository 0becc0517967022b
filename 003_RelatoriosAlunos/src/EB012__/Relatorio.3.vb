Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Imports MilaLia.Core.Data.Report

Namespace Relatorios.Alunos.EB012__
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
