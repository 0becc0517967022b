Partial Class P25
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
End Class
