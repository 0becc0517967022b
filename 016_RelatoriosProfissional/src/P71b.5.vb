' Declares Telerik report text boxes grouped by a numeric suffix: txtDisc18 is the only box
' numbered 18, and each number from 19 to 24 has one FI, FIFJ, Tempos and Disc box. Declaring them
' WithEvents lets methods of this class bind to their events through Handles clauses.
Partial Public Class P71b
    Inherits Telerik.Reporting.Report

    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' From 19 on, each number gets four boxes in the order FI, FIFJ, Tempos, Disc, so extending
    ''' the pattern means declaring all four with the next number.
    ''' </summary>
    Private WithEvents txtFI19 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ19 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtFI20 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ20 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtFI21 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ21 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos21 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents txtFI22 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ22 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos22 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22 As Telerik.Reporting.TextBox
    Private WithEvents txtFI23 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ23 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos23 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc23 As Telerik.Reporting.TextBox
    Private WithEvents txtFI24 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ24 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos24 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' The highest suffix declared is 24.
    ''' </summary>
    Private WithEvents txtDisc24 As Telerik.Reporting.TextBox

End Class
