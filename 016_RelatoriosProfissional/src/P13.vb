' Declares the controls of the P13 Telerik report as fields, so the rest of the class can reach
' them by name; WithEvents lets methods handle their events through Handles clauses.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Partial Public Class P13
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The HtmlTextBox fields here and below render HTML markup in their values, while the TextBox
    ''' fields show plain text.
    ''' </summary>
    Friend WithEvents txtFiliacao As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeCurso As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents txtTextoFinal As Telerik.Reporting.HtmlTextBox
    Friend WithEvents txtNumProcesso As Telerik.Reporting.HtmlTextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox

    'Variaveis principais de todos os relatorios
    Private ReadOnly ReportConfigs As Configuracao

End Class
