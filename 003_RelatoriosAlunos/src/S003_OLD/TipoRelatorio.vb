' Six report kinds with the same names and order as the S003 set.
Namespace Relatorios.Alunos.S003_OLD
Public Enum TipoRelatorio
	SemAlineas
	ComAlineas
	Final
    Final_ComPAT
    Final_ComAlineas
    Final_ComAlineas_ComPAT

End Enum
End Namespace
