' Six report kinds: SemAlineas, ComAlineas, and four Final variants that add ComAlineas and/or
' ComPAT.
Namespace Relatorios.Alunos.S003
Public Enum TipoRelatorio
	SemAlineas
	ComAlineas
	Final
	Final_ComPAT
	Final_ComAlineas
	Final_ComAlineas_ComPAT
End Enum
End Namespace
