Partial Public Class P103
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
End Class
