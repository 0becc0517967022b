Partial Class P14
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtCargoDireccao As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidadeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtCargoDireccao2 As Telerik.Reporting.TextBox
    Private WithEvents txtLocalidadeEscola2 As Telerik.Reporting.TextBox
    Private WithEvents txtNomeDireccao As Telerik.Reporting.TextBox
    Private WithEvents txtNomeDireccao2 As Telerik.Reporting.TextBox
End Class
