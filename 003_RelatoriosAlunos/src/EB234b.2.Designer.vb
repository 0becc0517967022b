Namespace Relatorios.Alunos
Partial Public Class EB234b
    Inherits Telerik.Reporting.Report

End Class
End Namespace
