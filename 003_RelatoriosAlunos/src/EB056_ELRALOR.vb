' Declares part of a Telerik report class, holding two HTML text boxes and a read-only
' configuration object.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB056_ELRALOR
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods bind to this box's events through Handles clauses.
    ''' </summary>
    Friend WithEvents txtApreciacaoGlobal As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox
    ''' <summary>
    ''' Being ReadOnly, this can be assigned only here or in a constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
End Class
End Namespace
