Namespace Relatorios.Alunos.AN20
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents txtNumBeneficiario As Telerik.Reporting.TextBox
    Private WithEvents txtDoutPai As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabPai As Telerik.Reporting.TextBox
    Private WithEvents txtDoutMae As Telerik.Reporting.TextBox
    Private WithEvents txtDoutEE As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabEE As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabPai As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabMae As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabEE As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloPai As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloMae As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloEE As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloPai As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloMae As Telerik.Reporting.TextBox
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
End Class
End Namespace
