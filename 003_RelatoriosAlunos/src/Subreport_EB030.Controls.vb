' Declares the controls of a partial Telerik report class: a detail section and six text boxes,
' held as WithEvents fields so that methods in the class can handle their events.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class Subreport_EB030
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Telerik renders the detail section once for each record in the report's data source.
    ''' </summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox35 As Telerik.Reporting.TextBox
    Private WithEvents TextBox134 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox135 As Telerik.Reporting.TextBox
End Class
End Namespace
