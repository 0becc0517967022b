Namespace Relatorios.Alunos.S22
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
