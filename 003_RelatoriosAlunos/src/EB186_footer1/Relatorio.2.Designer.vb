Namespace Relatorios.Alunos.EB186_footer1
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
End Class
End Namespace
