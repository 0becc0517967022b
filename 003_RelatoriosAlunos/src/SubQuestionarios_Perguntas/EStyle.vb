Namespace Relatorios.Alunos.SubQuestionarios_Perguntas
''' <summary>
''' normalStyle is 0, so it is the value of any unassigned EStyle.
''' </summary>
Public Enum EStyle
	normalStyle
	blackStyle
	' The names the report's layout code reads them by.
	[Default] = normalStyle
	VersaoAntiga = blackStyle
End Enum
End Namespace
