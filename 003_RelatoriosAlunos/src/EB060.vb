' Declares part of a Telerik report class, adding an HTML text box and a read-only configuration
' field.
Imports MilaLia.Reporting
Imports Telerik.Charting
Imports Telerik.Charting.Styles
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Relatorios.Alunos
Imports System.Collections.Generic


Namespace Relatorios.Alunos
Partial Public Class EB060

    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause bind to this text box's events.
    ''' </summary>
    Friend WithEvents HtmlTextBox2 As Telerik.Reporting.HtmlTextBox

    ''' <summary>
    ''' Being ReadOnly, it can only be assigned here or in a constructor.
    ''' </summary>
    Private ReadOnly ReportConfigs As Configuracao
End Class
End Namespace
