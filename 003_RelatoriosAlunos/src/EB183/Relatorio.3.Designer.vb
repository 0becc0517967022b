Namespace Relatorios.Alunos.EB183
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents TextBox47 As Telerik.Reporting.TextBox
    Private WithEvents txtSala As Telerik.Reporting.TextBox
    Private WithEvents Panel5 As Telerik.Reporting.Panel
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents TextBox48 As Telerik.Reporting.TextBox
    Private WithEvents Panel6 As Telerik.Reporting.Panel
    Private WithEvents txtAnoLetivo2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox50 As Telerik.Reporting.TextBox
End Class
End Namespace
