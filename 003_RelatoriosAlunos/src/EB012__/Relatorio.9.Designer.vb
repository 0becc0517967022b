Namespace Relatorios.Alunos.EB012__
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
