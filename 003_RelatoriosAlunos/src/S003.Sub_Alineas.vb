' Defines a Telerik report that binds to a single S003.Formula object. A table and its text boxes
' are held as fields. The constructor runs InitializeComponent, and SetToReport must be called
' afterwards to supply the data.
Namespace Relatorios.Alunos
Partial Public Class S003_Sub_Alineas
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Private WithEvents Table2 As Telerik.Reporting.Table
    Private WithEvents TextBox565 As Telerik.Reporting.TextBox
    Private WithEvents TextBox566 As Telerik.Reporting.TextBox
    Private WithEvents TextBox567 As Telerik.Reporting.TextBox
    Private WithEvents TextBox568 As Telerik.Reporting.TextBox
    Private WithEvents TextBox569 As Telerik.Reporting.TextBox
    Private WithEvents TextBox570 As Telerik.Reporting.TextBox
    Private WithEvents TextBox571 As Telerik.Reporting.TextBox
    Private WithEvents TextBox572 As Telerik.Reporting.TextBox
    Private WithEvents TextBox573 As Telerik.Reporting.TextBox
    Private WithEvents TextBox574 As Telerik.Reporting.TextBox
    Private WithEvents TextBox575 As Telerik.Reporting.TextBox
    Private WithEvents TextBox576 As Telerik.Reporting.TextBox
    Private WithEvents TextBox577 As Telerik.Reporting.TextBox
    Private WithEvents TextBox578 As Telerik.Reporting.TextBox
    Private WithEvents TextBox579 As Telerik.Reporting.TextBox
    Private WithEvents TextBox580 As Telerik.Reporting.TextBox
    Private WithEvents TextBox581 As Telerik.Reporting.TextBox
    Private WithEvents TextBox582 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Friend limits creation of the report to code in the same assembly.
    ''' </summary>
    Friend Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(item As S003.Formula) 'this sub will be called to set the data to the report.
        ' The object itself becomes the data source, so each call replaces any earlier one.
        Me.DataSource = item
    End Sub

End Class
End Namespace
