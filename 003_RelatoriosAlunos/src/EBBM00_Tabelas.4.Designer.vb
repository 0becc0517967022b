Namespace Relatorios.Alunos
Partial Public Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report

#Region "Component Designer generated code"
    Private WithEvents TextBox206 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
    Private WithEvents Table7 As Telerik.Reporting.Table
    Private WithEvents tbl As Telerik.Reporting.Table
    Private WithEvents txtPriCol As Telerik.Reporting.TextBox
    Private WithEvents txtSegCol As Telerik.Reporting.TextBox
    Private WithEvents txtTerCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuaCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuiCol As Telerik.Reporting.TextBox
    Private WithEvents TextBox221 As Telerik.Reporting.TextBox
    Private WithEvents TextBox223 As Telerik.Reporting.TextBox
    Private WithEvents TextBox237 As Telerik.Reporting.TextBox
    Private WithEvents TextBox238 As Telerik.Reporting.TextBox
#End Region

End Class
End Namespace
