' Declares fields of a Telerik report: two HTML text boxes that can raise handled events, and one
' configuration object.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.ComponentModel
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Public Class EB061_EX
    Inherits Telerik.Reporting.Report

    Friend WithEvents txtApreciacaoGlobal As Telerik.Reporting.HtmlTextBox
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox

    ''' <summary>
    ''' ReadOnly, so it can only be set in a constructor or initializer of this class.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
End Class
End Namespace
