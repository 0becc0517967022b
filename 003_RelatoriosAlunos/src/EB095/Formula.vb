' Adds one subject and its grades for three school years, as strings, to the inherited record.
Namespace Relatorios.Alunos.EB095

Public Class Formula
    Inherits Construtor

    Public Property Disciplina As String

    Public Property NotaDisc7ano As String

    Public Property NotaDisc8ano As String

    Public Property NotaDisc9ano As String

End Class

End Namespace
