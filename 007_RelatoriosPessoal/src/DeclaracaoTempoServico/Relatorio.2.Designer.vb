Namespace DeclaracaoTempoServico
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox

End Class
End Namespace
