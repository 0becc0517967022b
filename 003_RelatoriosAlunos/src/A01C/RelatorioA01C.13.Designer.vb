Namespace Relatorios.Alunos.A01C
Partial Class RelatorioA01C
    Inherits Telerik.Reporting.Report

End Class
End Namespace
