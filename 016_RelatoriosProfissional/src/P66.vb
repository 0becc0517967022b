Partial Public Class P66
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets methods attach to these report items' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
End Class
