' Adds a foreign key, date text and hour count to the inherited report values.
Namespace Relatorios.Alunos.CEF009
Public Class Formula
    Inherits Construtor

    Public Property FK_MatriculaAlunoCEFECT As Integer
    Public Property Data As String
    Public Property Horas As Double

End Class
End Namespace
