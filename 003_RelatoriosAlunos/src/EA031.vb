' Declares the state of a Telerik report class: a set of report text boxes, a string field and a
' private field whose type is nested in the class.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos
Partial Public Class EA031
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each box is declared WithEvents, so any method with a Handles clause on it is hooked to
    ''' whatever object the field holds. Assigning a new box moves those handlers to it, and they
    ''' stay unhooked while the field is Nothing.
    ''' </summary>
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox30 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox39 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox43 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox49 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox58 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It is Nothing until
    ''' first assigned, so code that reads it must allow for that.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Private, so only code inside EA031 can use it, unlike the Friend fields above, which the
    ''' whole assembly can reach.
    ''' </summary>
    Private Source As EA031.Formula

End Class
End Namespace
