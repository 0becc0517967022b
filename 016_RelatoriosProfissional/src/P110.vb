Partial Public Class P110
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so any method in this partial class can handle the text box's events
    ''' through a Handles clause, and assigning a new instance to the field moves those handlers to
    ''' it automatically.
    ''' </summary>
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Panel fields follow the same WithEvents rule, and being Friend, they and the text boxes are
    ''' reachable from other code in the same assembly, not only from this report class.
    ''' </summary>
    Friend WithEvents Panel36 As Telerik.Reporting.Panel
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents Panel37 As Telerik.Reporting.Panel
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents Panel38 As Telerik.Reporting.Panel
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox75 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents Panel39 As Telerik.Reporting.Panel
    Friend WithEvents TextBox77 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox80 As Telerik.Reporting.TextBox
    Friend WithEvents Panel40 As Telerik.Reporting.Panel
    Friend WithEvents TextBox81 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox82 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox83 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each field holds Nothing until code assigns a report item to it, so reading one of its
    ''' members before then raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox

End Class
