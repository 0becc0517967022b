Partial Class P108
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
End Class
