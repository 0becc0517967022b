Namespace Relatorios.Alunos.SEC015
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
