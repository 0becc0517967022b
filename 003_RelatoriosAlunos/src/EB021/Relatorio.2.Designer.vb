Namespace Relatorios.Alunos.EB021
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents TextBox66 As Telerik.Reporting.TextBox
    Private WithEvents TextBox164 As Telerik.Reporting.TextBox
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtAnoLetivo As Telerik.Reporting.TextBox
    Private WithEvents txtNomeAluno As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents txtParentescoEENomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNomeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeEE As Telerik.Reporting.TextBox
    Private WithEvents txtContatoEE As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaEE As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoEE As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoEE As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtContatoMae As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaMae As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
    Private WithEvents txtSituacaoEmpregoMae As Telerik.Reporting.TextBox
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtContactoPai As Telerik.Reporting.TextBox
    Private WithEvents txtFormacaoAcademicaPai As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoPai As Telerik.Reporting.TextBox
    Private WithEvents txtEmpregoPai As Telerik.Reporting.TextBox
End Class
End Namespace
