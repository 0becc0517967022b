Namespace Relatorios.Alunos
Partial Public Class EBBM00_1px
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox78 As Telerik.Reporting.TextBox
    Private WithEvents TextBox79 As Telerik.Reporting.TextBox
    Private WithEvents TextBox80 As Telerik.Reporting.TextBox
    Private WithEvents TextBox81 As Telerik.Reporting.TextBox
    Private WithEvents TextBox82 As Telerik.Reporting.TextBox
    Private WithEvents TextBox74 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents TextBox108 As Telerik.Reporting.TextBox
    Private WithEvents TextBox109 As Telerik.Reporting.TextBox
    Private WithEvents TextBox115 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox124 As Telerik.Reporting.TextBox
    Private WithEvents TextBox125 As Telerik.Reporting.TextBox
    Private WithEvents TextBox126 As Telerik.Reporting.TextBox
    Private WithEvents tbl As Telerik.Reporting.Table
    Private WithEvents txtPriCol As Telerik.Reporting.TextBox
    Private WithEvents txtSegCol As Telerik.Reporting.TextBox
    Private WithEvents txtTerCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuaCol As Telerik.Reporting.TextBox
    Private WithEvents txtQuiCol As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents Shape1 As Telerik.Reporting.Shape
    Private WithEvents Shape2 As Telerik.Reporting.Shape
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents Shape9 As Telerik.Reporting.Shape
    Private WithEvents TextBox183 As Telerik.Reporting.TextBox
    Private WithEvents Shape8 As Telerik.Reporting.Shape
    Private WithEvents PanelValidacoes As Telerik.Reporting.Panel
End Class
End Namespace
