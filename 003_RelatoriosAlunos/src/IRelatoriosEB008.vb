' Contract for report classes that are handed an EB008.Construtor through SetConstrutor.
Namespace Relatorios.Alunos
Public Interface IRelatoriosEB008
	Sub SetConstrutor(Construtor As EB008.Construtor)

End Interface
End Namespace
