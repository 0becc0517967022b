' Defines a Telerik sub-report that shows a single Formula object, passed in through SetToReport,
' as its data source. Its table and text boxes are built by InitializeComponent, and a shared
' helper formats text by calling Utils.ReplaceIfZero with "--" as the replacement.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Reporting.Utils
Imports Relatorios.Alunos.S003

Namespace Relatorios.Alunos
Partial Public Class S003_Sub_FinalAlineasPat
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses can bind to the events of these layout controls.
    ''' </summary>
    Private WithEvents Table3 As Telerik.Reporting.Table
    Private WithEvents TextBox101 As Telerik.Reporting.TextBox
    Private WithEvents TextBox102 As Telerik.Reporting.TextBox
    Private WithEvents TextBox103 As Telerik.Reporting.TextBox
    Private WithEvents TextBox104 As Telerik.Reporting.TextBox
    Private WithEvents TextBox105 As Telerik.Reporting.TextBox
    Private WithEvents TextBox106 As Telerik.Reporting.TextBox
    Private WithEvents TextBox107 As Telerik.Reporting.TextBox
    Private WithEvents TextBox116 As Telerik.Reporting.TextBox
    Private WithEvents TextBox117 As Telerik.Reporting.TextBox
    Private WithEvents TextBox118 As Telerik.Reporting.TextBox
    Private WithEvents TextBox119 As Telerik.Reporting.TextBox
    Private WithEvents TextBox120 As Telerik.Reporting.TextBox
    Private WithEvents TextBox122 As Telerik.Reporting.TextBox
    Private WithEvents TextBox123 As Telerik.Reporting.TextBox
    Private WithEvents TextBox127 As Telerik.Reporting.TextBox
    Private WithEvents TextBox228 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Friend, so only code in the same assembly can create this report. InitializeComponent must
    ''' run first so the controls exist before any data is bound.
    ''' </summary>
    Friend Sub New()
        ' This call is required by the Telerik Report Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The whole report binds to this one Formula object, so call this after construction and
    ''' before rendering.
    ''' </summary>
    Public Sub SetToReport(ByVal item As Formula)
        Me.DataSource = item
    End Sub

    ''' <summary>
    ''' Public and Shared, so it can be called without an instance. It always passes "--" as the
    ''' replacement text and leaves the check itself to Utils.ReplaceIfZero.
    ''' </summary>
    Public Shared Function ReplaceIfZero(ByVal source As String) As String
        Return Utils.ReplaceIfZero(source, "--")
    End Function
End Class

End Namespace
