' Shows corrective-measure rows for one student and class in a report section. Single items and
' DataTables are both routed into AddRows, which binds the rows to Table1 and fills the two name
' fields.
Imports MilaLia.Core.Extensions.Data

Namespace Relatorios.Alunos
Partial Public Class P117a
    Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva)
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Overloads Sub AddRow(item As BaseEB219_P117.Formula.MedidaCorretiva, nomeAluno As String, nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRow
        ' Wraps the item in a one-element array so the single-row path reuses AddRows.
        AddRows({item}, nomeAluno, nomeTurma)
    End Sub

    Public Overloads Sub AddRows(items As System.Collections.Generic.IEnumerable(Of BaseEB219_P117.Formula.MedidaCorretiva), nomeAluno As String, nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddRows
        ' Assigning replaces any earlier source, so each call shows only the items it was given.
        Table1.DataSource = items
        Me.txtNomeAluno.Value = nomeAluno
        Me.txtNomeTurma.Value = nomeTurma
    End Sub

    Public Overloads Sub AddSourceMedidasCorrelativas(source As System.Data.DataTable, nomeAluno As String, nomeTurma As String) Implements IBaseSubEB219_P117(Of BaseEB219_P117.Formula.MedidaCorretiva).AddSourceMedidasCorrelativas
        ' ToTypedList, from the imported extension namespace, turns the table's rows into
        ' MedidaCorretiva objects before binding.
        AddRows(source.ToTypedList(Of BaseEB219_P117.Formula.MedidaCorretiva)(), nomeAluno, nomeTurma)
    End Sub
End Class
End Namespace
