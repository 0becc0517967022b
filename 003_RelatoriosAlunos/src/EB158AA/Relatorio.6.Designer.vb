Namespace Relatorios.Alunos.EB158AA
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
