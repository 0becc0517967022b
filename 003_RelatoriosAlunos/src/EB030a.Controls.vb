' Declares the fields for the EB030a Telerik report: a page header, a detail, a page footer and a
' report header section, plus the text boxes and the picture box used in the layout. Each field is
' declared WithEvents, so methods of this partial class can handle their events through Handles
' clauses. Every field is Nothing until it is assigned.
Namespace Relatorios.Alunos
Partial Public Class EB030a
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' In Telerik Reporting, the page header and footer repeat on every page, and the detail
    ''' section repeats once per data row.
    ''' </summary>
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    ''' <summary>
    ''' The report header prints only once, at the start of the report.
    ''' </summary>
    Private WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivoAnoTurma As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox27 As Telerik.Reporting.TextBox
    Private WithEvents txtTituloDocente As Telerik.Reporting.TextBox
    Private WithEvents txtDT As Telerik.Reporting.TextBox
    Private WithEvents txtCicloEnsinoDl As Telerik.Reporting.TextBox
    Private WithEvents TextBox56 As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox65 As Telerik.Reporting.TextBox
    Private WithEvents TextBox150 As Telerik.Reporting.TextBox
    Private WithEvents TextBox86 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents TextBox133 As Telerik.Reporting.TextBox
End Class
End Namespace
