' Subreport 2 of EB154 (no file held it): the students involved ("ALUNOS ENVOLVIDOS"). No file names the fields of its
' rows, so its Formula holds none and its plain layout is a detail section that binds none.
Namespace Relatorios.Alunos.Sub2
Public Class Formula
End Class

Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        Items.Add(New Telerik.Reporting.DetailSection With {.Name = "detail"})
    End Sub
End Class
End Namespace
