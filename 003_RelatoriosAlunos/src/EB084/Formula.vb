' Holds the data for one EB084 report: header values (academic year, period text, class name,
' footer image, report ID) and a list of TempoHora objects, one per row. Maisde11 is the only
' computed member. It scans Tempos on each read to tell whether any row uses the twelfth Disc
' slot. Nothing here fills or orders the rows, so callers must set every value before the report
' reads them.
Imports System.Drawing
Imports MilaLia.Core.Extensions

Namespace Relatorios.Alunos.EB084
Public Class Formula
	Public Property isCEF As Boolean = True
	''' <summary>
	''' Starts as an empty list, so Maisde11 can be read before any row is added; with no rows it
	''' returns False.
	''' </summary>
	Public Property Tempos As New List(Of TempoHora)()

	''' <summary>
	''' Defaults to EB084 but stays writable.
	''' </summary>
	Public Property IDRelatorio As String = "EB084"
	Public Property ImagemRodape As Image

	Public Property AnoLetivo As String
	Public Property DataDeXaY As String
	Public Property NomeTurma As String
	Public ReadOnly Property Maisde11 As Boolean
		Get
			' Exists stops at the first row whose Disc12 is not NullOrEmpty. The check runs again
			' on every read, so adding or changing a row later changes the result.
			Return Tempos.Exists(Function(x As TempoHora) Not x.Disc12.NullOrEmpty())
		End Get
	End Property

	''' <summary>
	''' Plain data row with no logic: 22 Disc text slots and 22 numbered T/H text pairs, all stored
	''' as strings.
	''' </summary>
	Public Class TempoHora
		Public Property Disc1 As String
		Public Property Disc2 As String
		Public Property Disc3 As String
		Public Property Disc4 As String
		Public Property Disc5 As String
		Public Property Disc6 As String
		Public Property Disc7 As String
		Public Property Disc8 As String
		Public Property Disc9 As String
		Public Property Disc10 As String
		Public Property Disc11 As String
		Public Property Disc12 As String
		Public Property Disc13 As String
		Public Property Disc14 As String
		Public Property Disc15 As String
		Public Property Disc16 As String
		Public Property Disc17 As String
		Public Property Disc18 As String
		Public Property Disc19 As String
		Public Property Disc20 As String
		Public Property Disc21 As String
		Public Property Disc22 As String
		Public Property T1 As String
		Public Property H1 As String
		Public Property T2 As String
		Public Property H2 As String
		Public Property T3 As String
		Public Property H3 As String
		Public Property T4 As String
		Public Property H4 As String
		Public Property T5 As String
		Public Property H5 As String
		Public Property T6 As String
		Public Property H6 As String
		Public Property T7 As String
		Public Property H7 As String
		Public Property T8 As String
		Public Property H8 As String
		Public Property T9 As String
		Public Property H9 As String
		Public Property T10 As String
		Public Property H10 As String
		Public Property T11 As String
		Public Property H11 As String
		Public Property T12 As String
		Public Property H12 As String
		Public Property T13 As String
		Public Property H13 As String
		Public Property T14 As String
		Public Property H14 As String
		Public Property T15 As String
		Public Property H15 As String
		Public Property T16 As String
		Public Property H16 As String
		Public Property T17 As String
		Public Property H17 As String
		Public Property T18 As String
		Public Property H18 As String
		Public Property T19 As String
		Public Property H19 As String
		Public Property T20 As String
		Public Property H20 As String
		Public Property T21 As String
		Public Property H21 As String
		Public Property T22 As String
		Public Property H22 As String
		''' <summary>
		''' Callers set TotalT, TotalH and TotalD; nothing here sums them from the T or H slots.
		''' TotalH is the only Double.
		''' </summary>
		Public Property TotalT As Integer
		Public Property TotalH As Double
		Public Property TotalD As Integer
		Public Property NProcesso As Integer
		Public Property Nome As String
	End Class
End Class
End Namespace
