' Binds one student's corrective measures into this report section. Every entry point goes through
' AddRows, which sets the table's data and the student and class name fields.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class EB219b
    Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Wraps the single item in a one-element array so it takes the same binding path as AddRows.
    ''' </summary>
    Public Sub AddRow(ByVal item As BaseEB219_P117.Formula.MedidaCorretiva, nomeAluno As  String,nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRow
        AddRows(New BaseEB219_P117.Formula.MedidaCorretiva() {item}, nomeAluno, nomeTurma)
    End Sub

    Public Sub AddRows(ByVal items As IEnumerable(Of BaseEB219_P117.Formula.MedidaCorretiva), nomeAluno As String, nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRows
        ' Assigning DataSource replaces any earlier rows, so each call shows only the latest
        ' items.
        Table1.DataSource = items
        txtNomeAluno.Value = nomeAluno
        txtNomeTurma.Value = nomeTurma
    End Sub

    Public Sub AddSourceMedidasCorrelativas(source As System.Data.DataTable, nomeAluno As String, nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddSourceMedidasCorrelativas
        ' ToTypedList, from the imported extensions, turns the DataTable into typed measures
        ' before binding.
        AddRows(source.ToTypedList(Of BaseEB219_P117.Formula.MedidaCorretiva)(), nomeAluno, nomeTurma)
    End Sub
End Class
End Namespace
