Namespace Relatorios.Alunos.A01D
Partial Class RelatorioA01D
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
End Class
End Namespace
