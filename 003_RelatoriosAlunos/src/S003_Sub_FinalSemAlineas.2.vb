' Report part that declares a table and its text boxes as event-capable fields, builds its layout
' in the constructor and takes its data from a single S003.Formula object handed to SetToReport.
Imports System.Data.OleDb
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting

Namespace Relatorios.Alunos
Partial Class S003_Sub_FinalSemAlineas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so handler methods in this partial class can attach to the table and
    ''' text box events through Handles clauses.
    ''' </summary>
    Private WithEvents Table5 As Telerik.Reporting.Table
    Private WithEvents TextBox590 As Telerik.Reporting.TextBox
    Private WithEvents TextBox686 As Telerik.Reporting.TextBox
    Private WithEvents TextBox689 As Telerik.Reporting.TextBox
    Private WithEvents TextBox690 As Telerik.Reporting.TextBox
    Private WithEvents TextBox691 As Telerik.Reporting.TextBox
    Private WithEvents TextBox692 As Telerik.Reporting.TextBox
    Private WithEvents TextBox693 As Telerik.Reporting.TextBox
    Private WithEvents TextBox694 As Telerik.Reporting.TextBox
    Private WithEvents TextBox695 As Telerik.Reporting.TextBox
    Private WithEvents TextBox696 As Telerik.Reporting.TextBox
    Private WithEvents TextBox697 As Telerik.Reporting.TextBox
    Private WithEvents TextBox698 As Telerik.Reporting.TextBox
    Private WithEvents TextBox699 As Telerik.Reporting.TextBox
    Private WithEvents TextBox711 As Telerik.Reporting.TextBox
    Private WithEvents TextBox712 As Telerik.Reporting.TextBox
    Private WithEvents TextBox713 As Telerik.Reporting.TextBox
    Private WithEvents TextBox714 As Telerik.Reporting.TextBox
    Private WithEvents TextBox715 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Friend limits construction to code in the same assembly, and the layout is built before any
    ''' data is assigned.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets the one Formula object as the report's data source, and each call replaces the previous
    ''' one.
    ''' </summary>
    Public Sub SetToReport(ByVal item As S003.Formula)
        Me.DataSource = item
    End Sub
End Class
End Namespace
