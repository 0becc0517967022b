Namespace Relatorios.Alunos
Partial Public Class AN11_2021
    Inherits Telerik.Reporting.Report

    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It starts as Nothing.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' Dim at class level declares a Private field. Unlike the Friend controls above, it cannot be
    ''' reached from other classes, and each report instance holds its own copy. It is not
    ''' WithEvents, so no Handles clause can attach to it.
    ''' </summary>
    Dim Source As Formula

End Class
End Namespace
