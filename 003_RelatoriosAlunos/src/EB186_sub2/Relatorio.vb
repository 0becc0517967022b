' Subreport of EB186 for the second and third cycles (no file held it): the school's
' identification (agrupamento, concelho, distrito, freguesia), a plain layout.
Namespace Relatorios.Alunos.EB186_sub2
Public Class formula
    Public Property Agrupamento As String
    Public Property Concelho As String
    Public Property Distrito As String
    Public Property Freguesia As String
    ''' <summary>True for the third cycle; the plain layout is the same for both.</summary>
    Public Property _3ciclo As Boolean
End Class

Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As formula)
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        For Each campo In {"Agrupamento", "Concelho", "Distrito", "Freguesia"}
            detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txt" & campo, .Value = "= Fields." & campo})
        Next
        Items.Add(detail)
        DataSource = dados
    End Sub
End Class
End Namespace
