Namespace Relatorios.Alunos.S003F_PF
Partial Class Relatorio

    Inherits Telerik.Reporting.Report
End Class
End Namespace
