Imports MilaLia.Core

Namespace Relatorios.Alunos.AN20
Partial Class Relatorio
    Inherits Telerik.Reporting.Report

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
End Class
End Namespace
