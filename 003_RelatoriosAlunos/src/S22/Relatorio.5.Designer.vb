Namespace Relatorios.Alunos.S22
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
