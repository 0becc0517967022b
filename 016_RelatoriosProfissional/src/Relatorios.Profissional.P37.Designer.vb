Partial Class P37
    Inherits Telerik.Reporting.Report
    Friend WithEvents TextBox287 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox299 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox300 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox301 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox302 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox303 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox304 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox305 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox306 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox308 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox328 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox318 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox313 As Telerik.Reporting.TextBox
End Class
