Namespace Relatorios.Alunos
Partial Public Class AN11_2021
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Shared makes this one string per process, not one per report. Every instance of AN11_2021
    ''' reads and writes the same value, including reports rendered at the same time, so a value set
    ''' for one render is still there for the next until something overwrites it. It starts as
    ''' Nothing.
    ''' </summary>
    Friend Shared valor As String
    ''' <summary>
    ''' Dim at class level declares a Private field. Unlike the Friend controls above, it cannot be
    ''' reached from other classes, and each report instance holds its own copy. It is not
    ''' WithEvents, so no Handles clause can attach to it.
    ''' </summary>
    Dim Source As Formula

End Class
End Namespace
