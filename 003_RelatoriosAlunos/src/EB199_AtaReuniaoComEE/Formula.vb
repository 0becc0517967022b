' Carries the data for one EB199 report as plain properties with no logic: two lists of
' nested-class rows plus scalar text fields, all Nothing until a caller assigns them.
Namespace Relatorios.Alunos.EB199_AtaReuniaoComEE

    Public Class Formula
        Public Property TabelaAlunos As List(Of Aluno)
        Public Property OrdemTrabalhos As List(Of OrdemT)
        Public Property SemNumeracao As Boolean
        Public Property AnoLetivo As String
        Public Property Periodo As String
        Public Property Turma As String
        Public Property NAta As String
        Public Property NomeCurso As String
        Public Property AssuntosDeliberadosTratados As String
        Public Property Anexos As String

        Public Class Aluno
            Public Property Numeracao As String
            Public Property NomeAluno As String
            Public Property NomeEE As String
        End Class

        Public Class OrdemT
            Public Property Ordens As String
            ''' <summary>
            ''' This is an Integer, whereas Aluno.Numeracao is a String, so the two numberings
            ''' cannot be compared or swapped without a conversion.
            ''' </summary>
            Public Property Numeracao As Integer
        End Class

    End Class

End Namespace
