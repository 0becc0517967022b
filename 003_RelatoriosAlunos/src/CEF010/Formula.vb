' Extends Construtor with three string properties, so one object carries both header and summary
' values.
Namespace Relatorios.Alunos.CEF010
Public Class Formula
    Inherits Construtor

    Public Property Data As String
    Public Property Tempo As String
    Public Property TextoSumario As String

End Class
End Namespace
