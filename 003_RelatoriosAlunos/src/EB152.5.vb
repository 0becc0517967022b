' Defines plain data holders for the Telerik report class EB152. The nested Nota class carries
' fifteen string values numbered 31 to 45 and forty-three boolean flags numbered 3 to 45.
' Construtor carries report-level settings such as class, period, year, school and signatory
' texts. Neither class has logic, so values only change when a caller sets these public
' properties.
Namespace Relatorios.Alunos
Partial Public Class EB152
	Inherits Telerik.Reporting.Report

	Partial Public Class Nota

		''' <summary>
		''' String values start numbering at 31, and each stays Nothing until assigned.
		''' </summary>
		Public Property Nota31() As String
		Public Property Nota32() As String
		Public Property Nota33() As String
		Public Property Nota34() As String
		Public Property Nota35() As String
		Public Property Nota36() As String
		Public Property Nota37() As String
		Public Property Nota38() As String
		Public Property Nota39() As String
		Public Property Nota40() As String
		Public Property Nota41() As String
		Public Property Nota42() As String
		Public Property Nota43() As String
		Public Property Nota44() As String
		Public Property Nota45() As String
		''' <summary>
		''' The boolean flags are independent and default to False. Their numbering runs from 3 to
		''' 45, so only flags 31 to 45 share a number with a string property in this class.
		''' </summary>
		Public Property ENota3() As Boolean
		Public Property ENota4() As Boolean
		Public Property ENota5() As Boolean
		Public Property ENota6() As Boolean
		Public Property ENota7() As Boolean
		Public Property ENota8() As Boolean
		Public Property ENota9() As Boolean
		Public Property ENota10() As Boolean
		Public Property ENota11() As Boolean
		Public Property ENota12() As Boolean
		Public Property ENota13() As Boolean
		Public Property ENota14() As Boolean
		Public Property ENota15() As Boolean
		Public Property ENota16() As Boolean
		Public Property ENota17() As Boolean
		Public Property ENota18() As Boolean
		Public Property ENota19() As Boolean
		Public Property ENota20() As Boolean
		Public Property ENota21() As Boolean
		Public Property ENota22() As Boolean
		Public Property ENota23() As Boolean
		Public Property ENota24() As Boolean
		Public Property ENota25() As Boolean
		Public Property ENota26() As Boolean
		Public Property ENota27() As Boolean
		Public Property ENota28() As Boolean
		Public Property ENota29() As Boolean
		Public Property ENota30() As Boolean
		Public Property ENota31() As Boolean
		Public Property ENota32() As Boolean
		Public Property ENota33() As Boolean
		Public Property ENota34() As Boolean
		Public Property ENota35() As Boolean
		Public Property ENota36() As Boolean
		Public Property ENota37() As Boolean
		Public Property ENota38() As Boolean
		Public Property ENota39() As Boolean
		Public Property ENota40() As Boolean
		Public Property ENota41() As Boolean
		Public Property ENota42() As Boolean
		Public Property ENota43() As Boolean
		Public Property ENota44() As Boolean
		Public Property ENota45() As Boolean

	End Class
	''' <summary>
	''' Only IDRelatorio and MostraFaltas have initial values. Every other string starts as Nothing
	''' and CursoEcoFinanciado starts as False.
	''' </summary>
	Public Class Construtor
        ''' <summary>
        ''' Set to "Eb152" on construction, and a caller can overwrite it through the public setter.
        ''' </summary>
        Public Property IDRelatorio As String = "Eb152"
		Public Property Turma() As String
		Public Property Periodo() As String
		Public Property Ano() As String
		Public Property AnoLetivo() As String
        Public Property Escola As String
        Public Property TituloSecretario As String
		Public Property Secretario() As String
        Public Property TituloDocente As String
        Public Property DT() As String
		Public Property OrgaoGestao() As String
		Public Property NomeOrgaoGestao() As String
		Public Property Legenda() As String
		Public Property CursoEcoFinanciado() As Boolean
        ''' <summary>
        ''' Starts as True, so a new Construtor keeps this enabled unless a caller sets it to False.
        ''' </summary>
        Public Property MostraFaltas As Boolean = True
    End Class

End Class

End Namespace
