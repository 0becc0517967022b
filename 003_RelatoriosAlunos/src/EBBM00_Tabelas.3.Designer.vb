Namespace Relatorios.Alunos
Partial Class EBBM00_Tabelas
    Inherits Telerik.Reporting.Report
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents Shape9 As Telerik.Reporting.Shape
    Private WithEvents TextBox183 As Telerik.Reporting.TextBox
    Private WithEvents PanelValidacoes As Telerik.Reporting.Panel
    Private WithEvents TextBox210 As Telerik.Reporting.TextBox
    Private WithEvents TextBox236 As Telerik.Reporting.TextBox
    Private WithEvents TextBox199 As Telerik.Reporting.TextBox
    Private WithEvents TextBox222 As Telerik.Reporting.TextBox
    Private WithEvents TextBox209 As Telerik.Reporting.TextBox
    Private WithEvents TextBox240 As Telerik.Reporting.TextBox
    Private WithEvents TextBox230 As Telerik.Reporting.TextBox
    Private WithEvents TextBox215 As Telerik.Reporting.TextBox
    Private WithEvents TextBox216 As Telerik.Reporting.TextBox
    Private WithEvents TextBox198 As Telerik.Reporting.TextBox
    Private WithEvents TextBox200 As Telerik.Reporting.TextBox
    Private WithEvents TextBox201 As Telerik.Reporting.TextBox
    Private WithEvents TextBox212 As Telerik.Reporting.TextBox
    Private WithEvents TextBox207 As Telerik.Reporting.TextBox
    Private WithEvents TextBox202 As Telerik.Reporting.TextBox
    Private WithEvents TextBox205 As Telerik.Reporting.TextBox
    Private WithEvents TextBox203 As Telerik.Reporting.TextBox
    Private WithEvents TextBox211 As Telerik.Reporting.TextBox
    Private WithEvents TextBox204 As Telerik.Reporting.TextBox
End Class
End Namespace
