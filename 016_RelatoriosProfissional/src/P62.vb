' Declares the fields of a Telerik report partial class: its report header, group header and
' footer, detail and page footer sections, an object data source, the shapes, text boxes, HTML
' text boxes and panels they hold, and one shared flag.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P62
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods in this partial class handle these items' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtTituloRelatorio As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeTurma As Telerik.Reporting.HtmlTextBox
    Friend WithEvents PanelContainer As Telerik.Reporting.Panel
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents HtmlTextBox1 As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents pnlHeaderSemMCD As Telerik.Reporting.Panel
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents pnlSemMCD As Telerik.Reporting.Panel

    ''' <summary>
    ''' Because it is Shared, one value serves every P62 instance in the process, so setting it for
    ''' one report changes it for all.
    ''' </summary>
    Private Shared _semFaltas As Boolean

End Class
