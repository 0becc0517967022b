Namespace Relatorios.Alunos.EB008
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Private WithEvents pbLogoCentral As Telerik.Reporting.PictureBox
    Private WithEvents txtNomeEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEscola As Telerik.Reporting.TextBox
    Private WithEvents txtNumProcesso As Telerik.Reporting.TextBox
    Private WithEvents txtNome As Telerik.Reporting.TextBox
    Private WithEvents txtSexo As Telerik.Reporting.TextBox
    Private WithEvents txtDataNascimento As Telerik.Reporting.TextBox
    Private WithEvents txtCC As Telerik.Reporting.TextBox
    Private WithEvents txtNIF As Telerik.Reporting.TextBox
    Private WithEvents txtValidade As Telerik.Reporting.TextBox
    Private WithEvents txtNaturalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNacionalidade As Telerik.Reporting.TextBox
    Private WithEvents txtNomeMae As Telerik.Reporting.TextBox
    Private WithEvents txtSistemaSaude As Telerik.Reporting.TextBox
    Private WithEvents txtNumBeneficiario As Telerik.Reporting.TextBox
    Private WithEvents txtNumSS As Telerik.Reporting.TextBox
    Private WithEvents txtNumCGA As Telerik.Reporting.TextBox
    Private WithEvents txtDoutPai As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabPai As Telerik.Reporting.TextBox
    Private WithEvents txtDoutMae As Telerik.Reporting.TextBox
    Private WithEvents txtDoutEE As Telerik.Reporting.TextBox
    Private WithEvents txtOutraHabEE As Telerik.Reporting.TextBox
    Private WithEvents txtIDRelatorio As Telerik.Reporting.TextBox
    Private WithEvents txtMoradaEScola As Telerik.Reporting.TextBox
    Private WithEvents txtFaxEscola As Telerik.Reporting.TextBox
    Private WithEvents txtTelfEscola As Telerik.Reporting.TextBox
    Private WithEvents txtEmailEscola As Telerik.Reporting.TextBox
    Private WithEvents TextBox1 As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabPai As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabMae As Telerik.Reporting.TextBox
    Private WithEvents txtSemHabEE As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloPai As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloMae As Telerik.Reporting.TextBox
    Private WithEvents txtPrimeiroCicloEE As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloPai As Telerik.Reporting.TextBox
    Private WithEvents txtSegundoCicloMae As Telerik.Reporting.TextBox
End Class
End Namespace
