Namespace Relatorios.Alunos.S003F_PF_PFS_alineas
    Partial Class Relatorio
        Inherits Telerik.Reporting.Report
    End Class
End Namespace
