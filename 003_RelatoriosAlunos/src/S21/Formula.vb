' Plain data holder for one report: header text fields, a report identifier preset to "S21", and a
' list of per-student grade rows.
#Region " Imports "
#End Region

Namespace Relatorios.Alunos.S21
	Public Class Formula

#Region " Properties "

        Public Property Discplina As String
		Public Property Escola As String
		Public Property Curso As String
		Public Property AnoLetivo As String
		Public Property Turma As String
		Public Property IDRelatorio As String = "S21"
		''' <summary>
		''' Starts as an empty list, so rows can be added without creating it first.
		''' </summary>
		Public Property Notas As New List(Of AlunoNota)

#End Region

#Region " Subclasses "

		Public Class AlunoNota

#Region " Properties "

			Public Property Numero As Integer
			Public Property Nome As String
			''' <summary>
			''' Grades are kept as text, not numbers.
			''' </summary>
			Public Property nota_10 As String
			Public Property nota_11 As String
			Public Property nota_12 As String
			Public Property Proposta As String

#End Region

		End Class

#End Region

	End Class
End Namespace
