Partial Class P71b
    Inherits Telerik.Reporting.Report

    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtTempos1 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos2 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos3 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos4 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos5 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos6 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos7 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos8 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos9 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos10 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos11 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos12 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ1 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ2 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ3 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ4 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ5 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ6 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ7 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ8 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ9 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ10 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ11 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ12 As Telerik.Reporting.TextBox
    Private WithEvents txtFI1 As Telerik.Reporting.TextBox
    Private WithEvents txtFI2 As Telerik.Reporting.TextBox
    Private WithEvents txtFI3 As Telerik.Reporting.TextBox
    Private WithEvents txtFI4 As Telerik.Reporting.TextBox
    Private WithEvents txtFI5 As Telerik.Reporting.TextBox
    Private WithEvents txtFI6 As Telerik.Reporting.TextBox
    Private WithEvents txtFI7 As Telerik.Reporting.TextBox
    Private WithEvents txtFI8 As Telerik.Reporting.TextBox
    Private WithEvents txtFI9 As Telerik.Reporting.TextBox
    Private WithEvents txtFI10 As Telerik.Reporting.TextBox
    Private WithEvents txtFI11 As Telerik.Reporting.TextBox
    Private WithEvents txtFI12 As Telerik.Reporting.TextBox
End Class
