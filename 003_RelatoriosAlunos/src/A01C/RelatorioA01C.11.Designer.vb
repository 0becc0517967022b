Namespace Relatorios.Alunos.A01C
    Partial Class RelatorioA01C
        Inherits Telerik.Reporting.Report
        Private WithEvents TextBox40 As Telerik.Reporting.TextBox
    End Class
End Namespace
