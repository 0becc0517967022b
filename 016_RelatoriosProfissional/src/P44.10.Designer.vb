Partial Class P44
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtDisc1 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc2 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc3 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc4 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc5 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc6 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc7 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc8 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc9 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc10 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc11 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc12 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc13 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc14 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc15 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc16 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc17 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc21 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc22 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
End Class
