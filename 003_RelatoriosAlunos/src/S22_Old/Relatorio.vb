' Sets up a Telerik report by calling Utils.SetDadosComuns and storing its report ID, then
' SetToReport works out the item's TemPAT_PAA flag and binds the item.
Imports Relatorios.Alunos.Formula
Namespace Relatorios.Alunos.S22_Old
Partial Class Relatorio
    Inherits Telerik.Reporting.Report


    Public Sub New(Optional ByVal IDRelatorio As String = "S22")
        InitializeComponent()
        Utils.SetDadosComuns(Me)
        txtIDRelatorio.Value = IDRelatorio
    End Sub

    Public Sub SetToReport(ByVal item As Formula)
        If item.IsSemDados Then
            ' An item with IsSemDados set gets TemPAT_PAA True, without checking the yearly flags.
            item.TemPAT_PAA = True
        Else
            Dim check As New List(Of Boolean)({item.ano1_TemPAT_PAA, item.ano2_TemPAT_PAA, item.ano3_TemPAT_PAA, item.ano4_TemPAT_PAA, item.ano5_TemPAT_PAA,
                                          item.ano6_TemPAT_PAA, item.ano7_TemPAT_PAA, item.ano8_TemPAT_PAA, item.ano9_TemPAT_PAA, item.ano10_TemPAT_PAA,
                                          item.ano11_TemPAT_PAA, item.ano12_TemPAT_PAA})
            ' True when at least one of the twelve yearly flags is True (only ano7 True gives
            ' True), and False only when all twelve are False.
            item.TemPAT_PAA = check.Any(Function(x) x)
        End If
        ' Assigned last, after TemPAT_PAA has been set.
        Me.DataSource = item
    End Sub
End Class
End Namespace
