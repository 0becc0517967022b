Namespace Relatorios.Alunos
Partial Class Subreport_EB203
    Inherits Telerik.Reporting.Report

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents detail As Telerik.Reporting.DetailSection

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents Table1 As Telerik.Reporting.Table

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno1 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno2 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno3 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno4 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno5 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno6 As Telerik.Reporting.TextBox

    '''<summary>
    '''Required designer variable.
    '''</summary>
    Private WithEvents txtAluno7 As Telerik.Reporting.TextBox

End Class
End Namespace
