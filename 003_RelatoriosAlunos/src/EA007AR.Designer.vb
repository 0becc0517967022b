Namespace Relatorios.Alunos
Partial Public Class EA007AR
    Inherits Telerik.Reporting.Report
    Friend WithEvents TextBox111 As Telerik.Reporting.TextBox
    Friend WithEvents txt_Impressao As Telerik.Reporting.TextBox
    Friend WithEvents Table1 As Telerik.Reporting.Table
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
End Class
End Namespace
