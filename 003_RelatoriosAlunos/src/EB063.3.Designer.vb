Namespace Relatorios.Alunos
Partial Class EB063
    Inherits Telerik.Reporting.Report

    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtEstEnsino As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEnsino As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
End Class
End Namespace
