Namespace Relatorios.Alunos.S22
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
End Class
End Namespace
