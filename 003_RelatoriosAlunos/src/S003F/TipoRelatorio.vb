' Six report kinds mirroring the S003 set: two plain kinds and four Final variants.
Namespace Relatorios.Alunos.S003F
Public Enum TipoRelatorio
	SemAlineas
	ComAlineas
	Final
	Final_ComPAT
	Final_ComAlineas
	Final_ComAlineas_ComPAT

End Enum
End Namespace
