' Data container for a report, holding a list of student rows with number, name, age, year and
' group.
Namespace Relatorios.Alunos.EB163
Public Class Formula

    ''' <summary>
    ''' Starts as an empty list, so rows can be added without creating it first.
    ''' </summary>
    Public Property ListaDados As New List(Of Formula.Dados)

    Public Class Dados
        Public Property NumProc As Integer
        Public Property Nome As String
        Public Property Idade As Integer
        Public Property Ano As String
        Public Property Turma As String
    End Class

End Class
End Namespace
