' Declares the controls of a Telerik report class: text boxes and shapes held as Friend WithEvents
' fields, plus a private Source field typed as the Formula class from the SEC007 namespace rather
' than this SEC007_SemASE one.
Namespace Relatorios.Alunos.SEC007_SemASE
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets this class handle these controls' events through Handles clauses, and Friend
    ''' scope makes each control reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox201 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox202 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox203 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox221 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox204 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox206 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox207 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox208 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox212 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox213 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox215 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox216 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape controls draw lines or figures instead of text, and take the same Friend WithEvents
    ''' declaration as the text boxes.
    ''' </summary>
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape

#Region ". Membros privados ."

    ''' <summary>
    ''' Only this class can read or set this field, and it holds Nothing until assigned, so any use
    ''' must come after an assignment.
    ''' </summary>
    Private Source As Relatorios.Alunos.SEC007.Formula

#End Region

End Class
End Namespace
