Partial Class P40
    Inherits Telerik.Reporting.Report

    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtDisciplina As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtMod_1 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_2 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_3 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_4 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_5 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_6 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_7 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_8 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_9 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_10 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_11 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_12 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_13 As Telerik.Reporting.TextBox
    Private WithEvents txtMod_14 As Telerik.Reporting.TextBox
End Class
