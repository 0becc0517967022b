Namespace Relatorios.Alunos.S22_Old
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
