Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents txtTrabContaOutremPai As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaOutremMae As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaOutremEE As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaIsoladoPai As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaIsoladoMae As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaIsoladaEE As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaEmpPai As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaEmprMae As Telerik.Reporting.TextBox
    Private WithEvents txtTrabContaPropriaEmpEE As Telerik.Reporting.TextBox
    Private WithEvents txtDesempPai As Telerik.Reporting.TextBox
    Private WithEvents txtDesempMae As Telerik.Reporting.TextBox
    Private WithEvents txtDesempEE As Telerik.Reporting.TextBox
    Private WithEvents txtEstudantPai As Telerik.Reporting.TextBox
    Private WithEvents txtEstudantMae As Telerik.Reporting.TextBox
    Private WithEvents txtEstudantEE As Telerik.Reporting.TextBox
    Private WithEvents txtDomesticoPai As Telerik.Reporting.TextBox
    Private WithEvents txtDomesticaMae As Telerik.Reporting.TextBox
    Private WithEvents txtDomesticoEE As Telerik.Reporting.TextBox
    Private WithEvents txtReformadoPai As Telerik.Reporting.TextBox
    Private WithEvents txtReformadoMae As Telerik.Reporting.TextBox
    Private WithEvents txtReformadoEE As Telerik.Reporting.TextBox
    Private WithEvents txtOutraPai As Telerik.Reporting.TextBox
    Private WithEvents txtOutrHabMae As Telerik.Reporting.TextBox
    Private WithEvents txtNomePai As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosEmail As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosTelemovel As Telerik.Reporting.TextBox
    Private WithEvents txtOutrosTelf As Telerik.Reporting.TextBox
    Private WithEvents txtResidencia As Telerik.Reporting.TextBox
End Class
End Namespace
