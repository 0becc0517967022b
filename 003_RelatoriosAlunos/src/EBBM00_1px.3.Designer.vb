Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EBBM00_1px
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox31 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Global.Telerik.Reporting.TextBox
    Private WithEvents Aluno As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox41 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox42 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox43 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox44 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox46 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Global.Telerik.Reporting.TextBox
    Private WithEvents SubReportAutorizacaoSaidaExtra As Global.Telerik.Reporting.SubReport
    Private WithEvents TextBox60 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox58 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox90 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox59 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox61 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox62 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox95 As Global.Telerik.Reporting.TextBox
    Private WithEvents Shape3 As Global.Telerik.Reporting.Shape
    Private WithEvents Shape4 As Global.Telerik.Reporting.Shape
    Private WithEvents TextBox66 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox68 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox69 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox70 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox71 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox72 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox75 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox73 As Global.Telerik.Reporting.TextBox
    Private WithEvents TextBox77 As Global.Telerik.Reporting.TextBox
End Class
End Namespace
