' Adds two Telerik report text box fields, declared WithEvents, to a partial report class.
Namespace Relatorios.Alunos.AN26
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
End Class
End Namespace
