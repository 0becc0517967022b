Namespace Relatorios.Alunos.S01a
Partial Class S01_Certificados_a
    Inherits Telerik.Reporting.Report
End Class
End Namespace
