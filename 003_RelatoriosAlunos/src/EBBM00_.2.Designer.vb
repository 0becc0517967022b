Namespace Relatorios.Alunos
Partial Class EBBM00_
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox183 As Telerik.Reporting.TextBox
    Private WithEvents Shape9 As Telerik.Reporting.Shape
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox91 As Telerik.Reporting.TextBox
    Private WithEvents TextBox9 As Telerik.Reporting.TextBox
    Private WithEvents TextBox97 As Telerik.Reporting.TextBox
    Private WithEvents TextBox94 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox96 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox98 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox99 As Telerik.Reporting.TextBox
    Private WithEvents TextBox100 As Telerik.Reporting.TextBox
    Private WithEvents TextBox23 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox31 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents txtFrequentou As Telerik.Reporting.HtmlTextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox131 As Telerik.Reporting.TextBox
    Private WithEvents TextBox7 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox38 As Telerik.Reporting.TextBox
    Private WithEvents TextBox13 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
End Class
End Namespace
