' Builds a Telerik report that takes shared settings and an identifier, then derives one
' TemPAT_PAA flag from twelve yearly flags and binds the item as data.
Imports System.ComponentModel
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Sistema.Extensoes
Imports MilaLia.Core.Sistema.Reporting
Imports System.Collections.Generic

Namespace Relatorios.Alunos.S22
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report


    Public Sub New(Optional IDRelatorio As String = "S22")
        'Esta chamada é exigida pelo Report Designer.
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = IDRelatorio
    End Sub

    Public Sub SetToReport(item As Formula)
        ' An item with no data gets TemPAT_PAA set to True without checking the yearly flags.
        If item.IsSemDados Then
            item.TemPAT_PAA = True
        Else
            Dim lst As New List(Of Boolean)(New Boolean() {item.ano1_TemPAT_PAA, item.ano2_TemPAT_PAA, item.ano3_TemPAT_PAA,
                                                           item.ano4_TemPAT_PAA, item.ano5_TemPAT_PAA, item.ano6_TemPAT_PAA,
                                                           item.ano7_TemPAT_PAA, item.ano8_TemPAT_PAA, item.ano9_TemPAT_PAA,
                                                           item.ano10_TemPAT_PAA, item.ano11_TemPAT_PAA, item.ano12_TemPAT_PAA})
            ' True if any year is True; e.g. only ano3 True gives True, while all twelve False
            ' gives False.
            item.TemPAT_PAA = lst.Any(Function(x) x = True)
        End If

        ' Bound only after TemPAT_PAA is set, so the report reads the derived value.
        Me.DataSource = item
    End Sub

End Class
End Namespace
