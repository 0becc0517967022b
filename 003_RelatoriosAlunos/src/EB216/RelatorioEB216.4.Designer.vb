Namespace Relatorios.Alunos.EB216
Partial Class RelatorioEB216
    Inherits Telerik.Reporting.Report

    Private WithEvents txtImpresso As Telerik.Reporting.TextBox
    Private WithEvents Table3 As Telerik.Reporting.Table
    Private WithEvents TextBox90 As Telerik.Reporting.TextBox
    Private WithEvents TextBox92 As Telerik.Reporting.TextBox
    Private WithEvents TextBox2 As Telerik.Reporting.TextBox
    Private WithEvents TextBox3 As Telerik.Reporting.TextBox
    Private WithEvents TextBox12 As Telerik.Reporting.TextBox
    Private WithEvents TextBox15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox18 As Telerik.Reporting.TextBox
    Private WithEvents TextBox20 As Telerik.Reporting.TextBox
    Private WithEvents TextBox22 As Telerik.Reporting.TextBox
    Private WithEvents TextBox24 As Telerik.Reporting.TextBox
    Private WithEvents TextBox26 As Telerik.Reporting.TextBox
    Private WithEvents TextBox28 As Telerik.Reporting.TextBox
    Private WithEvents TextBox30 As Telerik.Reporting.TextBox
    Private WithEvents TextBox32 As Telerik.Reporting.TextBox
    Private WithEvents TextBox34 As Telerik.Reporting.TextBox
    Private WithEvents TextBox36 As Telerik.Reporting.TextBox
    Private WithEvents txtCF15 As Telerik.Reporting.TextBox
    Private WithEvents TextBox39 As Telerik.Reporting.TextBox
    Private WithEvents TextBox316 As Telerik.Reporting.TextBox
    Private WithEvents TextBox320 As Telerik.Reporting.TextBox
    Private WithEvents TextBox324 As Telerik.Reporting.TextBox
    Private WithEvents TextBox328 As Telerik.Reporting.TextBox
    Private WithEvents TextBox332 As Telerik.Reporting.TextBox
    Private WithEvents TextBox336 As Telerik.Reporting.TextBox
    Private WithEvents TextBox340 As Telerik.Reporting.TextBox
    Private WithEvents TextBox344 As Telerik.Reporting.TextBox
    Private WithEvents TextBox348 As Telerik.Reporting.TextBox
    Private WithEvents TextBox352 As Telerik.Reporting.TextBox
    Private WithEvents TextBox356 As Telerik.Reporting.TextBox
    Private WithEvents TextBox360 As Telerik.Reporting.TextBox
    Private WithEvents TextBox365 As Telerik.Reporting.TextBox
    Private WithEvents TextBox369 As Telerik.Reporting.TextBox
    Private WithEvents TextBox373 As Telerik.Reporting.TextBox
    Private WithEvents TextBox377 As Telerik.Reporting.TextBox
    Private WithEvents TextBox381 As Telerik.Reporting.TextBox
    Private WithEvents TextBox382 As Telerik.Reporting.TextBox
    Private WithEvents TextBox55 As Telerik.Reporting.TextBox
    Private WithEvents TextBox53 As Telerik.Reporting.TextBox
    Private WithEvents TextBox10 As Telerik.Reporting.TextBox
    Private WithEvents TextBox14 As Telerik.Reporting.TextBox
    Private WithEvents TextBox17 As Telerik.Reporting.TextBox
    Private WithEvents TextBox21 As Telerik.Reporting.TextBox
    Private WithEvents TextBox25 As Telerik.Reporting.TextBox
    Private WithEvents TextBox29 As Telerik.Reporting.TextBox
    Private WithEvents TextBox33 As Telerik.Reporting.TextBox
    Private WithEvents TextBox37 As Telerik.Reporting.TextBox
    Private WithEvents TextBox40 As Telerik.Reporting.TextBox
End Class
End Namespace
