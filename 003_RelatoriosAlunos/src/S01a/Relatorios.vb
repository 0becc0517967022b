Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Namespace Relatorios.Alunos.S01a
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
#Region "Component Designer generated code "

#End Region 
End Class
End Namespace
