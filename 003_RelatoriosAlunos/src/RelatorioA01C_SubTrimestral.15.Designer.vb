Namespace Relatorios.Alunos
Partial Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

End Class
End Namespace
