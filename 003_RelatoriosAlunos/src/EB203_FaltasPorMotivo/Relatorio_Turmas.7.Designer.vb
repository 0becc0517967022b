Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Partial Class Relatorio_Turmas
    Inherits Telerik.Reporting.Report

    Private WithEvents detail As Telerik.Reporting.DetailSection
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Private WithEvents Table1 As Telerik.Reporting.Table
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLectivoEDatas As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents pbLogoEsquerda As Telerik.Reporting.PictureBox
    Private WithEvents pbLogoDireita As Telerik.Reporting.PictureBox
    Private WithEvents TextBox19 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno1 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno2 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno3 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno4 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno5 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno6 As Telerik.Reporting.TextBox
    Private WithEvents txtAluno7 As Telerik.Reporting.TextBox
End Class
End Namespace
