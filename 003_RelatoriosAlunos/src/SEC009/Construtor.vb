' Holds the SEC009 report settings as plain properties with no logic, so callers must set them
' before anything reads them.
Namespace Relatorios.Alunos.SEC009
	Public Class Construtor
		'=====     Declarações dos parametros do construtor
		Public Property IDRelatorio As String = "SEC009"
		Public Property Transferencia As String
		''' <summary>
		''' This and the other Boolean flags default to False when unset.
		''' </summary>
		Public Property SuprimeIdentificacao As Boolean
		Public Property SuprimeEB015_1 As Boolean
		Public Property SuprimeEB015_2 As Boolean
		Public Property SuprimeObservacoes As Boolean
		Public Property Observacoes As String
		Public Property Legenda As String
		Public Property CargosServicosAdministrativos As String


	End Class
End Namespace
