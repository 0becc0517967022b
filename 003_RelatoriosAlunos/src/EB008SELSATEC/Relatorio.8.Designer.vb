Namespace Relatorios.Alunos.EB008SELSATEC
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtTelfPai As Telerik.Reporting.TextBox
    Private WithEvents txtEmailPai As Telerik.Reporting.TextBox
    Private WithEvents txtNIFPai As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoPai As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
    Private WithEvents txtTemNet As Telerik.Reporting.TextBox
    Private WithEvents txtTemPC As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosEmail As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosTelemovel As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosTelf As Telerik.Reporting.TextBox
End Class
End Namespace
