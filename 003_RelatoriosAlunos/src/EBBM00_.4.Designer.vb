Namespace Relatorios.Alunos
Partial Class EBBM00_
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Telerik.Reporting.TextBox
    Private WithEvents TextBox62 As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Telerik.Reporting.TextBox
    Private WithEvents Shape3 As Telerik.Reporting.Shape
    Private WithEvents Shape4 As Telerik.Reporting.Shape
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Telerik.Reporting.TextBox
    Private WithEvents Shape8 As Telerik.Reporting.Shape
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents tbl As Telerik.Reporting.Table
    Private WithEvents txtPriCol As Telerik.Reporting.TextBox
    Private WithEvents txtSegCol As Telerik.Reporting.TextBox
    Private WithEvents txtTerCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuaCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuiCol As Telerik.Reporting.TextBox
    Private WithEvents SubReportAutorizacaoSaidaExtra As Telerik.Reporting.SubReport
    Private WithEvents TextBox60 As Telerik.Reporting.TextBox
    Private WithEvents Panel5 As Telerik.Reporting.Panel
    Private WithEvents Shape7 As Telerik.Reporting.Shape
    Private WithEvents Panel4 As Telerik.Reporting.Panel
End Class
End Namespace
