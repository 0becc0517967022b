' Defines a generic contract for adding one item, a sequence of items, or a DataTable source, each
' paired with nomeAluno and nomeTurma.
Namespace Relatorios.Alunos
    Public Interface IBaseSubEB219_P117(Of T)

        Sub AddRow(ByVal item As T, ByVal nomeAluno As String, ByVal nomeTurma As String)
        Sub AddRows(ByVal items As IEnumerable(Of T), ByVal nomeAluno As String, ByVal nomeTurma As String)
        Sub AddSourceMedidasCorrelativas(ByVal source As DataTable, ByVal nomeAluno As String, ByVal nomeTurma As String)
    End Interface
End Namespace
