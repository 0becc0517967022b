' Telerik report that shows AnoLetivo and IDRelatorio from the constructor, turns zero values into
' a dash and takes a list of Formula items as its data.
Imports MilaLia.Core
Imports MilaLia.Reporting

Namespace Relatorios.Alunos.EB047
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(ByVal PD As Construtor)
        ' Required for telerik Reporting designer support
        InitializeComponent()
        ' Set Dados Comuns
        Utils.SetDadosComuns(Me)
        txtAnoLetivo.Value = PD.AnoLetivo
        txtIDRelatorio.Value = PD.IDRelatorio
    End Sub
    Public Shared Function GetValue(ByVal source As Double) As String
        ' Zero prints as "-"; for example, 2.5 prints as "2.5", using the current culture.
        If source = 0 Then
            Return "-"
        Else
            Return source.ToString()
        End If
    End Function
    Public Sub SetToReport(ByVal item As List(Of Formula))
        ' The report reads its data rows from these Formula items.
        DataSource = item
    End Sub

End Class
End Namespace
