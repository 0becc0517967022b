Namespace Relatorios.Alunos.RelatorioS003F_PFE_alineas
Partial Public Class Relatorio

    Inherits Telerik.Reporting.Report

End Class
End Namespace
