' Holds one student's report data as plain properties, with per-subject grades in a nested list
' and a completion word derived from the final mention.
Namespace Global.Relatorios.Alunos.EB101
Public Class Formula

    Public Property SuprimeID As Boolean
    Public Property notNonoAno As Boolean
    Public Property notSextoAno As Boolean
    Public Property notQuartoAno As Boolean
    Public Property SuprimirObservacoes As Boolean
    Public Property AnoLetivo As String
    Public Property NumProcesso As String
    Public Property NomeAluno As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Freguesia As String
    Public Property Concelho As String
    ''' <summary>
    ''' Recomputed from Mensao on each read: only the exact uppercase strings "REPROVADO" or "NÃO
    ''' APROVADO" give "Frequentou"; any other value, including Nothing, gives "Concluiu".
    ''' </summary>
    Public ReadOnly Property Conclusao As String
        Get
            '--  Matriculado / Regularmente / Frequentou / Concluiu
            If Mensao = "REPROVADO" OrElse Mensao = "NÃO APROVADO" Then
                Return "Frequentou"
            Else
                Return "Concluiu"
            End If
        End Get

    End Property
    Public Property Mensao As String
    Public Property Observacoes As String
    ''' <summary>
    ''' Starts as an empty list, so callers can add rows without creating it first.
    ''' </summary>
    Public Property Classificacoes As New List(Of classificacao)
    ''' <summary>
    ''' One row per subject, with every grade kept as text.
    ''' </summary>
    Public Class classificacao
        Public Property Disciplina As String
        Public Property ClassifFreq_3P As String
        Public Property ClassifEx As String
        Public Property ClassifFinal As String
    End Class

End Class
End Namespace
