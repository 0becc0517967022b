' Declares a report class, derived from Telerik.Reporting.Report, that holds a set of text box
' items plus three fields of its own, with no methods here. Because the class is Partial, these
' fields are shared by every declaration of the same class, so any of its members may use them.
Namespace Relatorios.Alunos

Partial Public Class EA031_PautaFrequencia_cAlinea
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses react to events of these text boxes, and
    ''' assigning a new object to one of these fields moves such handlers from the old object to the
    ''' new one. Friend access lets code in the same assembly reach each box.
    ''' </summary>
    Friend WithEvents TextBox126 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox134 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox138 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox19 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox21 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox48 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox50 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox76 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox78 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox22 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' This report's placeholder, which its rows, header row and percentage rows are given. It
    ''' holds Nothing, not an empty string, until something assigns it.
    ''' </summary>
    Friend valor As String

    ''' <summary>
    ''' A Boolean field starts as False, so it reads False until code in the same assembly sets it.
    ''' </summary>
    Friend comSombreado As Boolean

    ''' <summary>
    ''' Private, so only members of this class, in whichever Partial declaration they sit, can read
    ''' or replace it. Like any reference field it is Nothing until assigned.
    ''' </summary>
    Private Source As Formula
End Class
End Namespace
