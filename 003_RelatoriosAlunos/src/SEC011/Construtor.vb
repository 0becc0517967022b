' Holds the SEC011 report's settings as plain settable properties: text sections plus three
' suppression flags, with no logic or validation.
Namespace Relatorios.Alunos.SEC011
Public Class Construtor

	Public Property IDRelatorio As String = "SEC011"
	Public Property CargosServicosAdministrativos As String
	Public Property Transferencia As String
	Public Property Legendas As String
	Public Property NivelEnsino As String
	Public Property Observacoes As String
	''' <summary>
	''' The three Boolean flags start as False until a caller sets them.
	''' </summary>
	Public Property SuprimeIdentificacao As Boolean
	Public Property SuprimeEB015_1 As Boolean
	Public Property SuprimeObservacoes As Boolean

End Class
End Namespace
