Partial Class P56
    Inherits Telerik.Reporting.Report

    Private WithEvents TextBox122 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox113 As Telerik.Reporting.TextBox
    Private WithEvents TextBox114 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
End Class
