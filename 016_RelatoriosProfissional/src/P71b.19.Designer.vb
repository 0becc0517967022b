Partial Class P71b
    Inherits Telerik.Reporting.Report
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
    Private WithEvents txtFI16 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ16 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtFI17 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ17 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtFI18 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ18 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos18 As Telerik.Reporting.TextBox
End Class
