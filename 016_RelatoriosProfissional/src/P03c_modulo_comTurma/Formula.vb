' Keeps Dados records in a list created with each instance, so the list is never Nothing at first.
Namespace P03c_modulo_comTurma
Public Class Formula

    Public Property ListaDados As New List(Of Dados)

    ''' <summary>
    ''' Recomputed on each read: zero when new, then follows every change to ListaDados.
    ''' </summary>
    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    Public Class Dados
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property Turma As String
    End Class

End Class
End Namespace
