Namespace Relatorios.Alunos.S23a
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
