' Plain data classes for one question. A Formula holds its section, text, order and answer type,
' plus lists of OpcaoResposta choices and Resposta answers.
Namespace Relatorios.Alunos.SubQuestionarios_Perguntas


	Public Class Formula
		Public Property PreencherRespostas As Boolean
		Public Property Ordem As Integer
		Public Property SeccaoPergunta As String
		Public Property Pergunta As String
		Public Property TipoResposta As Integer
		''' <summary>
		''' Both lists are created by New with each Formula, so callers can Add to them without a
		''' null check.
		''' </summary>
		Public Property OpcoesResposta As New List(Of OpcaoResposta)
		Public Property Respostas As New List(Of Resposta)
	End Class

	Public Class Resposta
		Public Property ValorTexto As String
		Public Property ValorTextoLivre As String
	End Class

	Public Class OpcaoResposta
		Public Property Opcao As String
		Public Property AceitaTextoLivre As Boolean
	End Class

End Namespace
