Namespace Relatorios.Alunos.AN26A
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
End Class
End Namespace
