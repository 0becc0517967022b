' Plain data holder with a report identifier defaulting to "EB129", three text fields, and a list
' of Dados rows.
Namespace Relatorios.Alunos.EB129
Public Class Formula


    Property IDRelatorio As String = "EB129"

    Property AnoLetivo As String

	Property Ano As String

	Property Turma As String

	''' <summary>
	''' Starts as an empty list, so callers can add rows without creating one first.
	''' </summary>
	Property ListaDados As New List(Of Dados)
	Public Class Dados




		Property Nome As String

		Property Empresa As String

		Property Monitor As String


		Property Prof_Orientador As String

	End Class
End Class
End Namespace
