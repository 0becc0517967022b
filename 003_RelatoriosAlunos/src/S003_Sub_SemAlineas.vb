' Defines a Telerik report whose constructor calls InitializeComponent and whose data comes from a
' single S003.Formula object passed to SetToReport.
Namespace Relatorios.Alunos
Partial Public Class S003_Sub_SemAlineas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods of this class handle these controls' events through Handles clauses.
    ''' </summary>
    Private WithEvents TableNiveis As Telerik.Reporting.Table
    Private WithEvents TextBox700 As Telerik.Reporting.TextBox
    Private WithEvents TextBox701 As Telerik.Reporting.TextBox
    Private WithEvents TextBox702 As Telerik.Reporting.TextBox
    Private WithEvents TextBox703 As Telerik.Reporting.TextBox
    Private WithEvents TextBox704 As Telerik.Reporting.TextBox
    Private WithEvents TextBox705 As Telerik.Reporting.TextBox
    Private WithEvents TextBox706 As Telerik.Reporting.TextBox
    Private WithEvents TextBox707 As Telerik.Reporting.TextBox
    Private WithEvents TextBox708 As Telerik.Reporting.TextBox
    Private WithEvents TextBox709 As Telerik.Reporting.TextBox
    Private WithEvents TextBox710 As Telerik.Reporting.TextBox
    Private WithEvents TextBox717 As Telerik.Reporting.TextBox
    Private WithEvents TextBox718 As Telerik.Reporting.TextBox
    Private WithEvents TextBox719 As Telerik.Reporting.TextBox
    Private WithEvents TextBox720 As Telerik.Reporting.TextBox
    Private WithEvents TextBox721 As Telerik.Reporting.TextBox
    Private WithEvents TextBox722 As Telerik.Reporting.TextBox
    Private WithEvents TextBox723 As Telerik.Reporting.TextBox
    Private WithEvents TextBox724 As Telerik.Reporting.TextBox
    Private WithEvents TextBox725 As Telerik.Reporting.TextBox
    Private WithEvents TextBox726 As Telerik.Reporting.TextBox
    Private WithEvents TextBox727 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Friend limits construction to code in the same assembly, so outside callers cannot create
    ''' this report directly.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the report's data source to one Formula object, so report bindings resolve against that
    ''' object; calling it again replaces the data rather than adding to it.
    ''' </summary>
    Public Sub SetToReport(item As S003.Formula)
        Me.DataSource = item
    End Sub

End Class
End Namespace
