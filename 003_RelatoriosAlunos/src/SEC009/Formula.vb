' Carries one student's data for the SEC009 report as a plain property bag: an image plus text
' fields, with no validation or formatting.
Namespace Relatorios.Alunos.SEC009
	Public Class Formula
		'=====     Declarações de Parametros para formatação dos dados do aluno (FOTO)
		Public Property Foto As Drawing.Image
		Public Property Curso As String
		Public Property Naturalidade As String
		Public Property ConcelhoNaturalidade As String
		''' <summary>
		''' Stored as text rather than a date, so whoever fills it decides its format.
		''' </summary>
		Public Property DataNascimento As String
		Public Property NomeAluno As String
		Public Property NomePai As String
		Public Property NomeMae As String
		Public Property NumBI As String
		Public Property NumProcesso As String
		Public Property TipoDocIdent As String
	End Class
End Namespace
