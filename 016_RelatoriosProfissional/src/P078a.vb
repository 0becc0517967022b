Partial Public Class P078a
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Friend lets code in the same assembly reach these report items, and WithEvents lets methods
    ''' bind their events with Handles clauses, so renaming a field breaks those bindings.
    ''' </summary>
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Each Panel is followed by two TextBox fields, but these declarations alone don't set what a
    ''' panel contains.
    ''' </summary>
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents Panel6 As Telerik.Reporting.Panel
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Panel7 As Telerik.Reporting.Panel
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This field stays Nothing until assigned.
    ''' </summary>
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
End Class
