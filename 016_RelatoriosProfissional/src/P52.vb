' Declares the controls of the Telerik report P52 as fields: a run of text boxes, one table and a
' private Formula reference. Because the class is Partial, these fields belong to the one class
' shared by every part of it, so any part can read or assign them. Making the controls Friend
' WithEvents lets Handles clauses in the class bind to their events, and lets other code in the
' same assembly reach them.
Imports MilaLia.Core

Partial Public Class P52
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Each WithEvents field moves its Handles bindings when it is reassigned. Setting it to a new
    ''' control detaches the handlers from the old control and attaches them to the new one, and
    ''' setting it to Nothing leaves no handler attached.
    ''' </summary>
    Friend WithEvents TextBox84 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox85 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox86 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox87 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox91 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox93 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox94 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox96 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox97 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' This is the only Table field here. Unlike the text boxes, a Telerik Table is a container
    ''' whose cells can hold report items of their own.
    ''' </summary>
    Friend WithEvents Table16 As Telerik.Reporting.Table
    Friend WithEvents TextBox61 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox62 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox63 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox64 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox65 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox66 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox67 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox68 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox69 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox70 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox71 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox72 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox73 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox74 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox137 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox142 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox144 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox145 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox146 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox147 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox148 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox149 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox150 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox152 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox153 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox154 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' These named fields are declared just like the numbered ones. Renaming one means updating
    ''' every reference and Handles clause that uses it anywhere in the class.
    ''' </summary>
    Friend WithEvents txtNomeDT As Telerik.Reporting.TextBox
    Friend WithEvents txtNomeSecretario As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox

    ''' <summary>
    ''' Source is Private and lacks WithEvents, so only members of this class can reach it and no
    ''' Handles clause can listen to it. It holds Nothing until some member assigns it.
    ''' </summary>
    Private Source As Formula

End Class
