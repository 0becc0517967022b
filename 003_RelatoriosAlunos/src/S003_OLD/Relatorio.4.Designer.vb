Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S003_OLD
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents Table2 As Telerik.Reporting.Table
    Private WithEvents TextBox565 As Telerik.Reporting.TextBox
    Private WithEvents TextBox566 As Telerik.Reporting.TextBox
    Private WithEvents TextBox567 As Telerik.Reporting.TextBox
    Private WithEvents TextBox568 As Telerik.Reporting.TextBox
    Private WithEvents TextBox569 As Telerik.Reporting.TextBox
    Private WithEvents TextBox570 As Telerik.Reporting.TextBox
    Private WithEvents TextBox571 As Telerik.Reporting.TextBox
    Private WithEvents TextBox572 As Telerik.Reporting.TextBox
    Private WithEvents TextBox573 As Telerik.Reporting.TextBox
    Private WithEvents TextBox574 As Telerik.Reporting.TextBox
    Private WithEvents TextBox575 As Telerik.Reporting.TextBox
End Class
End Namespace
