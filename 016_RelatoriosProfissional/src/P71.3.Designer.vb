Partial Class P71
    Inherits Telerik.Reporting.Report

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
    Private WithEvents txtFI25 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ25 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos25 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc25 As Telerik.Reporting.TextBox
    Private WithEvents txtFI26 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ26 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos26 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc26 As Telerik.Reporting.TextBox
    Private WithEvents txtFI27 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ27 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos27 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc27 As Telerik.Reporting.TextBox
    Private WithEvents txtFI28 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ28 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos28 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc28 As Telerik.Reporting.TextBox
End Class
