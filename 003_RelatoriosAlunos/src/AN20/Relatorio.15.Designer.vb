Namespace Relatorios.Alunos.AN20
Partial Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents txtCodigoPostal As Telerik.Reporting.TextBox
    Private WithEvents txtOutraMae As Telerik.Reporting.TextBox
    Private WithEvents txtOutraEE As Telerik.Reporting.TextBox
    Private WithEvents txtTelfPai As Telerik.Reporting.TextBox
    Private WithEvents txtEmailPai As Telerik.Reporting.TextBox
    Private WithEvents txtNIFPai As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadePai As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoPai As Telerik.Reporting.TextBox
    Private WithEvents txtTelfMae As Telerik.Reporting.TextBox
    Private WithEvents txtEmailMae As Telerik.Reporting.TextBox
    Private WithEvents txtNIFMae As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidadeMae As Telerik.Reporting.TextBox
    Private WithEvents txtProfissaoMae As Telerik.Reporting.TextBox
    Private WithEvents txtGrauParentesco As Telerik.Reporting.TextBox
End Class
End Namespace
