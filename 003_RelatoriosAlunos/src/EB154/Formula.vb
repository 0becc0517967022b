' Holds two plain string properties, with no defaults, parsing or validation.
Namespace Relatorios.Alunos.EB154
Public Class Formula
    Public Property Tipificacao As String
    Public Property NumOcorrenciasNaSala As String
End Class
End Namespace
