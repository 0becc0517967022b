Namespace Relatorios.Alunos.S003EX_PF_PFE_PFS_PFES
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
