Namespace Relatorios.Alunos.S22_Old
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
