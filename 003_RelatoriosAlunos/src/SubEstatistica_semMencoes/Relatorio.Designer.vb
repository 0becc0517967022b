Namespace Relatorios.Alunos.SubEstatistica_semMencoes
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Friend WithEvents detail As Telerik.Reporting.DetailSection

End Class
End Namespace
