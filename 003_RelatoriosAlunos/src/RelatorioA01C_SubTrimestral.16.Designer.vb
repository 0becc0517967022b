Namespace Relatorios.Alunos
Partial Public Class RelatorioA01C_SubTrimestral
    Inherits Telerik.Reporting.Report

End Class
End Namespace
