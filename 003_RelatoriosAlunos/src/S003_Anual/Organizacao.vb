' Three organisation choices, Classica, Semestral and Trimestral, numbered 0 to 2 by default.
Namespace Relatorios.Alunos.S003_Anual
Public Enum Organizacao
	Classica
	Semestral
	Trimestral
End Enum
End Namespace
