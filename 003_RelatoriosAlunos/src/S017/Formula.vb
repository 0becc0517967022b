' Holds a flat set of values, all text except one image, as auto-implemented properties with no
' logic or validation; each starts as Nothing and returns whatever was last assigned.
Namespace Relatorios.Alunos.S017
Public Class Formula
	''' <summary>
	''' The only non-string property; this class never disposes the image it references.
	''' </summary>
	Public Overloads Property ImagemMEC As System.Drawing.Image
	Public Overloads Property Aluno As String
	Public Overloads Property Ano As String
	Public Overloads Property Ano_Conclusao As String
	Public Overloads Property Cargo_Titular_Orgao_Admin As String
	Public Overloads Property CargoDireccao As String
	Public Overloads Property CargoServicosAdministrativos As String
	Public Overloads Property Classif_Final As String
	Public Overloads Property Curso As String
	Public Overloads Property CursoTxt As String
	''' <summary>
	''' Day, month and year stay separate strings, so nothing here checks or formats them.
	''' </summary>
	Public Overloads Property Dia As String
	Public Overloads Property Doc_aluno As String
	Public Overloads Property Escola As String
	Public Overloads Property Localidade As String
	Public Overloads Property Mes As String
	Public Overloads Property Num_Doc_Aluno As String
	Public Overloads Property PortariaCurso As String
	Public Overloads Property Titular_Orgao_Admin As String
	Public Overloads Property ValidadeBI As String
End Class
End Namespace
