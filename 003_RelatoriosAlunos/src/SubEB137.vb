' Subreport of EB137_RegistoBiografico_PROFIJ (no file held it), printed after each training type.
' No file names the fields of its rows, so its Formula holds none and its plain layout is a
' detail section that binds none.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Public Class SubEB137
    Inherits Telerik.Reporting.Report

    Public Class Formula
    End Class

    Public Sub New()
        Items.Add(New Telerik.Reporting.DetailSection With {.Name = "detail"})
    End Sub

    Public Sub AddSource(items As IEnumerable(Of Formula))
        Me.DataSource = items
    End Sub

    Public Sub AddSource(source As DataTable)
        Me.AddSource(source.ToTypedList(Of Formula))
    End Sub
End Class
End Namespace
