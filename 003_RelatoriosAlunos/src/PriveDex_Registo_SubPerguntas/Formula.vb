Namespace Relatorios.Alunos.PriveDex_Registo_SubPerguntas
    ''' <summary>
    ''' This is a plain property bag with no logic. Ordem is its only numeric field; the others are
    ''' text.
    ''' </summary>
    Public Class Formula
        Public Property SeccaoQuestionario As String
        Public Property SeccaoPergunta As String
        Public Property Pergunta As String
        Public Property Resposta As String
        Public Property Ordem As Integer
    End Class
End Namespace
