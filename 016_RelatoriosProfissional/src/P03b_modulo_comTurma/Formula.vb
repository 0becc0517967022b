' Collects one Dados record per student in ListaDados, and NumeroAlunos reads the list's Count on
' each access, so it follows any added or removed entry.
Namespace P03b_modulo_comTurma
Public Class Formula
    ''' <summary>
    ''' Starts empty, so NumeroAlunos is zero until rows are added.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    Public ReadOnly Property NumeroAlunos As Integer
        Get
            Return ListaDados.Count
        End Get
    End Property

    Public Class Dados
        Public Property NumProcesso As Integer
        Public Property Nome As String
        Public Property ClassificacaoFinal As String
        Public Property Aprovado As String
        Public Property Turma As String

        Public Property Folha As String
        Public Property Livro As String

    End Class
End Class


End Namespace
