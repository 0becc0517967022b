Partial Class P71
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNomeCursoAnoInicioFim As Telerik.Reporting.TextBox
    Public WithEvents txtMapaFaltas As Telerik.Reporting.TextBox
    Private WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Private WithEvents txtEscolaLicenciada As Telerik.Reporting.TextBox
    Private WithEvents txtEmpresa As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMod As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeTurma As Telerik.Reporting.TextBox
    Private WithEvents pbLogoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinEducacao As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoSoMinTrabalho As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoMinEducacao As Telerik.Reporting.PictureBox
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
    Private WithEvents txtDisc18 As Telerik.Reporting.TextBox
    Private WithEvents txtFI19 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ19 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos19 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc19 As Telerik.Reporting.TextBox
    Private WithEvents txtFI20 As Telerik.Reporting.TextBox
    Private WithEvents txtFIFJ20 As Telerik.Reporting.TextBox
    Private WithEvents txtTempos20 As Telerik.Reporting.TextBox
    Private WithEvents txtDisc20 As Telerik.Reporting.TextBox
End Class
