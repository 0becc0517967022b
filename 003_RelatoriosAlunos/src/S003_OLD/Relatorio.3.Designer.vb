Namespace Relatorios.Alunos.S003_OLD
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

    Private WithEvents TableNiveis As Telerik.Reporting.Table
    Private WithEvents TextBox700 As Telerik.Reporting.TextBox
    Private WithEvents TextBox701 As Telerik.Reporting.TextBox
    Private WithEvents TextBox702 As Telerik.Reporting.TextBox
    Private WithEvents TextBox703 As Telerik.Reporting.TextBox
    Private WithEvents TextBox704 As Telerik.Reporting.TextBox
    Private WithEvents TextBox705 As Telerik.Reporting.TextBox
    Private WithEvents TextBox706 As Telerik.Reporting.TextBox
    Private WithEvents TextBox707 As Telerik.Reporting.TextBox
    Private WithEvents TextBox708 As Telerik.Reporting.TextBox
    Private WithEvents TextBox709 As Telerik.Reporting.TextBox
    Private WithEvents TextBox710 As Telerik.Reporting.TextBox
    Private WithEvents TextBox717 As Telerik.Reporting.TextBox
    Private WithEvents TextBox718 As Telerik.Reporting.TextBox
    Private WithEvents TextBox719 As Telerik.Reporting.TextBox
    Private WithEvents TextBox720 As Telerik.Reporting.TextBox
    Private WithEvents TextBox721 As Telerik.Reporting.TextBox
    Private WithEvents TextBox722 As Telerik.Reporting.TextBox
    Private WithEvents TextBox723 As Telerik.Reporting.TextBox
    Private WithEvents TextBox724 As Telerik.Reporting.TextBox
    Private WithEvents TextBox725 As Telerik.Reporting.TextBox
    Private WithEvents TextBox726 As Telerik.Reporting.TextBox
    Private WithEvents TextBox727 As Telerik.Reporting.TextBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape3 As Telerik.Reporting.Shape
End Class
End Namespace
