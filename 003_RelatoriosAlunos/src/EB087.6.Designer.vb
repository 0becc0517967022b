Namespace Relatorios.Alunos
Partial Class EB087
    Inherits Telerik.Reporting.Report

End Class
End Namespace
