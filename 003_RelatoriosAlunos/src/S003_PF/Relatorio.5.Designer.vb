Namespace Relatorios.Alunos.S003_PF
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
