' Declares the layout elements of a Telerik report as fields: a run of text boxes, two tables, two
' shapes, and a group header and footer section. Each is Friend WithEvents, so other code in the
' assembly can reach it and methods can bind to its events through Handles clauses. No element is
' created here, so each field is Nothing until it is assigned.
Imports Telerik.Reporting
Imports Telerik.Reporting.Table
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Shape

Namespace Relatorios.Alunos.A01B

Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' The text box numbers skip values such as 154, 161 and 168, so each field must be referred to
    ''' by its exact name.
    ''' </summary>
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox165 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox166 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox167 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox170 As Telerik.Reporting.TextBox
    Friend WithEvents Table4 As Telerik.Reporting.Table
    Friend WithEvents TextBox172 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox173 As Telerik.Reporting.TextBox
    Friend WithEvents Table3 As Telerik.Reporting.Table
    Friend WithEvents TextBox179 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    ''' <summary>
    ''' Because these are WithEvents, a method marked Handles groupHeaderSection.ItemDataBound can
    ''' run as each group's header is bound to its data.
    ''' </summary>
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection

End Class
End Namespace
