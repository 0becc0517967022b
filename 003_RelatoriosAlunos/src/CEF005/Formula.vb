' Adds a subject and a grade, both plain text, to Construtor's values.
Namespace Relatorios.Alunos.CEF005
Public Class Formula
	Inherits Construtor
	Public Property Disciplina As String
	Public Property Nota1 As String
End Class
End Namespace
