Namespace Relatorios.Alunos.EB184
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
