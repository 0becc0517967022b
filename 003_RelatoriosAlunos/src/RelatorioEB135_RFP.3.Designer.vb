Namespace Relatorios.Alunos
Partial Class RelatorioEB135_RFP

    Inherits Telerik.Reporting.Report

    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
End Class
End Namespace
