Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.RelatorioEB135_RFPAD
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Holds text-box fields of a Telerik report; each is Friend, so code in the same assembly can
    ''' reach it, and WithEvents, so a method can handle its events with a Handles clause.
    ''' </summary>
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox116 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox79 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Twelve txtTurma fields follow, numbered 1 to 12 without gaps, unlike the TextBox numbers
    ''' above, which skip.
    ''' </summary>
    Friend WithEvents txtTurma1 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma2 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma3 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma4 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma5 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma6 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma7 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma8 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma9 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma11 As Telerik.Reporting.TextBox
    Friend WithEvents txtTurma12 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Because this is a WithEvents field, assigning it a new instance moves any Handles-bound
    ''' handlers from the old text box to the new one.
    ''' </summary>
    Friend WithEvents TextBox115 As Telerik.Reporting.TextBox
End Class
End Namespace
