Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
