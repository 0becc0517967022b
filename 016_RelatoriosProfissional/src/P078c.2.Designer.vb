Partial Class P078c

    Inherits Telerik.Reporting.Report
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDirecaoFinal As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeRe As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
End Class
