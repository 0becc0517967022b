' Plain data classes for the EB203 report. Construtor holds the report's filter values, with the
' report ID fixed to "EB203" by default. Coluna describes one header column placed by its Ordem.
' Formula is one data row with 31 numbered integer cells, a reason text and a total.
' Relatorio_Alunos reads Coluna values to fill its headers and binds lists of Formula as its data.
Namespace Relatorios.Alunos.EB203_FaltasPorMotivo
Public Class Construtor
	Public Property IDRelatorio As String = "EB203"
	Public Property AnoLectivo As String
	Public Property Turma As String
	Public Property DataInicio As String
	Public Property DataTermo As String
End Class

Public Class Coluna
	Public Property ID As String
	Public Property Nome As String
	''' <summary>
	''' Only values 1 to 31 match a header text box; any other value fills nothing.
	''' </summary>
	Public Property Ordem As Integer
End Class

Public Class Formula
	''' <summary>
	''' F1 to F31 give 31 cells, the same count as NumeroColunasDisponiveis.
	''' </summary>
	Public Property F1 As Int32
	Public Property F2 As Int32
	Public Property F3 As Int32
	Public Property F4 As Int32
	Public Property F5 As Int32
	Public Property F6 As Int32
	Public Property F7 As Int32
	Public Property F8 As Int32
	Public Property F9 As Int32
	Public Property F10 As Int32
	Public Property F11 As Int32
	Public Property F12 As Int32
	Public Property F13 As Int32
	Public Property F14 As Int32
	Public Property F15 As Int32
	Public Property F16 As Int32
	Public Property F17 As Int32
	Public Property F18 As Int32
	Public Property F19 As Int32
	Public Property F20 As Int32
	Public Property F21 As Int32
	Public Property F22 As Int32
	Public Property F23 As Int32
	Public Property F24 As Int32
	Public Property F25 As Int32
	Public Property F26 As Int32
	Public Property F27 As Int32
	Public Property F28 As Int32
	Public Property F29 As Int32
	Public Property F30 As Int32
	Public Property F31 As Int32

	Public Property MotivoJustificacaoFalta As String
	Public Property Total As Int32

End Class

End Namespace
