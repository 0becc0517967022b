Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Every TextBox field in this class is declared the same way and stays Nothing until an
    ''' instance is assigned to it, so it must be assigned before any code reads it. Friend gives
    ''' access from anywhere in the same assembly, not just this class. WithEvents lets methods with
    ''' a Handles clause receive the control's events, and assigning a different TextBox to one of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox20 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox41 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox101 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox103 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox105 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox151 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox156 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox158 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox160 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox164 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox52 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox88 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox90 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox95 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox99 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox102 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox104 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox141 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox155 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox157 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox159 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox161 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox169 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox185 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox190 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox191 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox163 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox162 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox42 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox53 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox89 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox92 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox98 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox100 As Telerik.Reporting.TextBox
End Class
End Namespace
