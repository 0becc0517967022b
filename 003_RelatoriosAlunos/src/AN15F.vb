Namespace Relatorios.Alunos
Partial Public Class AN15F
    Inherits Telerik.Reporting.Report
    Friend WithEvents TextBox195 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox200 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox201 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox216 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox217 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox218 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox223 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox224 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox225 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Like groupHeaderSection, this shares its type's name in different case, so the
    ''' Telerik.Reporting prefix cannot be dropped. No other member may use this spelling in any
    ''' casing.
    ''' </summary>
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    ''' <summary>
    ''' This report's placeholder, which its rows and header row are given. It holds Nothing until
    ''' something assigns it.
    ''' </summary>
    Friend valor As String
    ''' <summary>
    ''' This is private and not WithEvents, so no Handles clause can bind to it. It holds Nothing
    ''' until assigned, and any member call on it before then throws a NullReferenceException.
    ''' </summary>
    Private Source As Formula
End Class
End Namespace
