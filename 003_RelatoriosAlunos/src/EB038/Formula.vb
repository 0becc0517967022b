' Carries six values for one report entry as auto-properties, with no validation or logic.
Namespace Relatorios.Alunos.EB038
Public Class Formula

    Public Property Docente As String
    Public Property Data As Date
    Public Property TextoComportamento As String
    Public Property Turma As String
    Public Property NomeAluno As String
    Public Property NumAluno As Integer

End Class
End Namespace
