Partial Class P71
    Inherits Telerik.Reporting.Report
    Private WithEvents txtFI29 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ29 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos29 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc29 As Telerik.Reporting.TextBox
    Private WithEvents txtFI30 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ30 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos30 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc30 As Telerik.Reporting.TextBox
    Private WithEvents txtFI1 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ1 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtFI2 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ2 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos2 As Telerik.Reporting.TextBox
End Class
