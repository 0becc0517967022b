' Declares part of a Telerik report class, holding its text boxes, two shapes and a private
' Formula field as members.
Namespace Relatorios.Alunos.SEC007
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' Friend WithEvents gives each control assembly-wide access and lets Handles clauses in this
    ''' class bind to its events.
    ''' </summary>
    Friend WithEvents TextBox209 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox210 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox211 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox212 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox213 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox214 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox215 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox216 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Shape2 and Shape1 are the only non-text controls declared here.
    ''' </summary>
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox125 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Dim at class level makes Source Private, so only this class's code, including its other
    ''' partial parts, can reach it, and it stays Nothing until assigned.
    ''' </summary>
    Dim Source As Formula
End Class
End Namespace
