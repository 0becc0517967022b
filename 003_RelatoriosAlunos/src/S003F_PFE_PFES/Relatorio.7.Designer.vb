Namespace Relatorios.Alunos.S003F_PFE_PFES
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
