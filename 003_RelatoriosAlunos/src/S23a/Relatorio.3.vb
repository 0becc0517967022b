' Declares part of a Telerik report class, adding one text box field whose events can be handled.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core
Imports MilaLia.Reporting
Imports Telerik.Reporting.Charting

Namespace Relatorios.Alunos.S23a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this text box's events.
    ''' </summary>
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
End Class
End Namespace
