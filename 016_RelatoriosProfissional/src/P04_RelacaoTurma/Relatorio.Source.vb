Namespace P04_RelacaoTurma
Partial Public Class Relatorio

    ''' <summary>
    ''' What the report is bound to: the class list and whether the second table (subjects 15 to
    ''' 28) shows.
    ''' </summary>
    Public Class Source
        Public Property DataSource As List(Of Formula)
        Public Property MostraSegundaTabela As Boolean
    End Class

End Class
End Namespace
