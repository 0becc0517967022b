' Builds a Telerik report whose header comes from a Construtor and whose rows are absence records
' gathered into a single Formula instance. The constructor fills the header text boxes and then
' calls Utils.SetDadosComuns. Callers then add rows one at a time, as a list or from a DataTable.
' Rows only reach the report after SetToReport assigns the accumulated Source as its DataSource.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos.A01B
Partial Public Class Relatorio
    Inherits Telerik.Reporting.Report
    Public Sub New(preencheConstrutor As Construtor, porSemestres As Boolean)
        ' Required for telerik Reporting designer support
        InitializeComponent()

        Dim ConstrutorID As Construtor = preencheConstrutor

        ' With Periodo "1", Ano "7" and Turma "A", this reads "<AnoLetivo> - 1 Periodo / 7 A";
        ' porSemestres only swaps "Periodo" for "Semestre".
        Dim periodoDuracao As String = ConstrutorID.AnoLetivo & " - " & ConstrutorID.Periodo & " Periodo / " & ConstrutorID.Ano & " " & ConstrutorID.Turma
        If (porSemestres) Then
            periodoDuracao = ConstrutorID.AnoLetivo & " - " & ConstrutorID.Periodo & " Semestre / " & ConstrutorID.Ano & " " & ConstrutorID.Turma
        End If

        txtIDRelatorio.Value = ConstrutorID.IDRelatorio
        txtNomeCurso.Value = ConstrutorID.NomeCurso
        txt_anoturmaAnoletivo.Value = periodoDuracao

        txtAlineas.Value = ConstrutorID.Alineas
        txtNomeEscolaDoAgrupamento.Value = ConstrutorID.NomeEscola
        ConstrutorID = Nothing

        Utils.SetDadosComuns(Me)

    End Sub

    Private Source As Formula = New Formula

    Public Sub SetCabecalhoDaTabela(item As Formula.Falta)
        Utils.FillPropertiesValues(item, Source.Faltas)
    End Sub
    Public Sub AddRow(item As Formula.Falta)
        Me.AddRows(New Formula.Falta() {item})
    End Sub

    Public Sub AddRows(items As IEnumerable(Of Formula.Falta))
        Me.Source.Faltas.AddRange(items)
    End Sub

    Public Sub AddSource(source As DataTable)
        ' The ToTypedList extension turns the table's rows into Falta items, which are then
        ' appended.
        Me.AddRows(source.ToTypedList(Of Formula.Falta)())
    End Sub

    Public Sub SetToReport()
        Me.DataSource = Source
    End Sub

End Class

End Namespace
