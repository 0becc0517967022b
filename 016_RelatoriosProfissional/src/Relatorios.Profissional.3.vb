' Holds six Telerik text box fields for report P56; WithEvents lets Handles clauses in this class
' bind methods to their events.
Partial Public Class P56
    Inherits Telerik.Reporting.Report

#Region "Declarações Globais"

    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    Private WithEvents TextBox121 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox

#End Region

End Class
