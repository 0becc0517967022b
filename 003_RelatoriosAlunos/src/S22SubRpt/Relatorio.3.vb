' Computes a Formula's combined PAT_PAA flag, then binds the Formula as this report's data source.
Imports Relatorios.Profissional.Business.Entities.Questionario

Namespace Relatorios.Alunos.S22SubRpt
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub SetToReport(ByVal item As Formula)

        ' Items without data get True; otherwise it is True if any of the three yearly flags is,
        ' e.g. False, True, False gives True.
        If item.IsSemDados Then
            item.TemPAT_PAA = True
        Else
            Dim r As New List(Of Boolean)({item.ano1_TemPAT_PAA, item.ano2_TemPAT_PAA, item.ano3_TemPAT_PAA})
            item.TemPAT_PAA = r.Any(Function(x) x)
        End If

        Me.DataSource = item

    End Sub

End Class
End Namespace
