' Extends the partial Telerik report class EB152 with a nested Formula holder made of eighteen
' Boolean flags, ENota28 through ENota45, plus an Integer NumProcesso and a String Nome, all plain
' auto-properties with no logic.
Namespace Relatorios.Alunos
Partial Public Class EB152
    Inherits Telerik.Reporting.Report

    Partial Public Class Formula
		''' <summary>
		''' Each flag reads False until something assigns it.
		''' </summary>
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

		''' <summary>
		''' Reads 0 until assigned, while Nome starts as Nothing.
		''' </summary>
		Public Property NumProcesso() As Integer

		Public Property Nome() As String

	End Class

End Class
End Namespace
