' Declares part of a Telerik report class: its text boxes, an object data source and a private
' field of the nested type EB079a.Configuracao.
Namespace Relatorios.Alunos
Partial Public Class EB079a
    Inherits Telerik.Reporting.Report
    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls' events, and Friend opens them to
    ''' the whole assembly.
    ''' </summary>
    Friend WithEvents TextBox274 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox280 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox284 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox290 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox272 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox288 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox286 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox289 As Telerik.Reporting.TextBox
    ''' <summary>
    ''' Telerik's object data source feeds the report data from an object.
    ''' </summary>
    Friend WithEvents ObjectDataSource2 As Telerik.Reporting.ObjectDataSource
    Friend WithEvents TextBox130 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox128 As Telerik.Reporting.TextBox

    Private ReportConfig As EB079a.Configuracao
End Class
End Namespace
