Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Implements IRelatoriosEB008
    Private WithEvents txtSegundoCicloEE As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloPai As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloMae As Telerik.Reporting.TextBox
    Private WithEvents txtTerceiroCicloEE As Telerik.Reporting.TextBox
    Private WithEvents txtSecPai As Telerik.Reporting.TextBox
    Private WithEvents txtSecMae As Telerik.Reporting.TextBox
    Private WithEvents txtSecEE As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradPai As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradMae As Telerik.Reporting.TextBox
    Private WithEvents txtPosGradEE As Telerik.Reporting.TextBox
    Private WithEvents txtBacharPai As Telerik.Reporting.TextBox
    Private WithEvents txtBacharMae As Telerik.Reporting.TextBox
    Private WithEvents txtBacharEE As Telerik.Reporting.TextBox
    Private WithEvents txtLicencPai As Telerik.Reporting.TextBox
    Private WithEvents txtLicencMae As Telerik.Reporting.TextBox
    Private WithEvents txtLicencEE As Telerik.Reporting.TextBox
    Private WithEvents txtMestrPai As Telerik.Reporting.TextBox
    Private WithEvents txtMestrMae As Telerik.Reporting.TextBox
    Private WithEvents txtMestrEE As Telerik.Reporting.TextBox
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
End Class
End Namespace
