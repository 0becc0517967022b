' Subreport of EB186 for the first cycle (no file held it): the school's identification
' (agrupamento, distrito, DSR, escola, localidade), a plain layout.
Namespace Relatorios.Alunos.EB186_sub
Public Class formula
    Public Property Agrupamento As String
    Public Property Distrito As String
    Public Property DSR As String
    Public Property Escola As String
    Public Property Localidade As String
End Class

Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New(dados As formula)
        Dim detail As New Telerik.Reporting.DetailSection With {.Name = "detail"}
        For Each campo In {"Agrupamento", "Distrito", "DSR", "Escola", "Localidade"}
            detail.Items.Add(New Telerik.Reporting.TextBox With {.Name = "txt" & campo, .Value = "= Fields." & campo})
        Next
        Items.Add(detail)
        DataSource = dados
    End Sub
End Class
End Namespace
