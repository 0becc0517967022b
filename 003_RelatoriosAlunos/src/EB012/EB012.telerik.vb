Namespace Relatorios.Alunos.EB012
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
