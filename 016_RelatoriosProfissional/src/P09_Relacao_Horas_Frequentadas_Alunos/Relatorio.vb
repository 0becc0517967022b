' Declares a partial Telerik report class holding five report controls and one formula field,
' available to the class's other partial declarations.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace P09_Relacao_Horas_Frequentadas_Alunos
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses react to these controls' events.
    ''' </summary>
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox178 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox177 As Telerik.Reporting.TextBox
    Friend WithEvents pbLogoRodape As Telerik.Reporting.PictureBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Dim at class level makes this field private to the class.
    ''' </summary>
    Dim Source As Formula
End Class
End Namespace
