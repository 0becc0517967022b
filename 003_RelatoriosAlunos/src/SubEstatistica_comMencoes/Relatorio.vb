' Declares the designer-managed report components of a Telerik report: one detail section, three
' text boxes and an object data source.
Namespace Relatorios.Alunos.SubEstatistica_comMencoes
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
#Region "Component Designer generated code"
    ''' <summary>
    ''' Telerik renders the detail section once for each row of the report's data.
    ''' </summary>
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox356 As Telerik.Reporting.TextBox
    Friend WithEvents ObjectDataSource1 As Telerik.Reporting.ObjectDataSource
#End Region
End Class
End Namespace
