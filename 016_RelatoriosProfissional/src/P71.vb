' Declares twenty-one Telerik TextBox fields for this partial report class, held WithEvents so any
' member of the class can handle their events through Handles clauses.
Partial Public Class P71
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Fields come in sets of four that share a numeric suffix from 11 to 15, and each set repeats
    ''' the FI, FIFJ, Tempos and Disc pattern.
    ''' </summary>
    Private WithEvents txtFI11 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ11 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtFI12 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ12 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtFI13 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ13 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtFI14 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ14 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtFI15 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ15 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the only field whose suffix falls outside 11 to 15, and it has no FI, FIFJ or Tempos
    ''' field with the same number.
    ''' </summary>
    Private WithEvents txtDisc24 As Telerik.Reporting.TextBox
End Class
