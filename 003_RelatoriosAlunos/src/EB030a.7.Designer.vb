Namespace Relatorios.Alunos
Partial Public Class EB030a
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc23 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc24 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc25 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc26 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc27 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc28 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc29 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc30 As Telerik.Reporting.TextBox
End Class
End Namespace
