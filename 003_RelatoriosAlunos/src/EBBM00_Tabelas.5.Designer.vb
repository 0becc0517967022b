Namespace Relatorios.Alunos
Partial Public Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox252 As Telerik.Reporting.TextBox
    Private WithEvents TextBox253 As Telerik.Reporting.TextBox
    Private WithEvents TextBox165 As Telerik.Reporting.TextBox
    Private WithEvents TextBox166 As Telerik.Reporting.TextBox
    Private WithEvents TextBox243 As Telerik.Reporting.TextBox
    Private WithEvents TextBox167 As Telerik.Reporting.TextBox
    Private WithEvents TextBox224 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox162 As Telerik.Reporting.TextBox
    Private WithEvents TextBox208 As Telerik.Reporting.TextBox
    Private WithEvents TextBox163 As Telerik.Reporting.TextBox
    Private WithEvents Shape6 As Telerik.Reporting.Shape
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents Shape10 As Telerik.Reporting.Shape
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
End Class
End Namespace
