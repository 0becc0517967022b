Namespace Relatorios.Alunos.S003b_PFE_PFES
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

End Class
End Namespace
