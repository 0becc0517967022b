' Holds one record's values: student, teacher, subject, behaviour text and a date kept as a
' string, plus an integer process number.
Namespace Relatorios.Alunos.EB039
Public Class Formula

    Property Aluno As String
    Property Docente As String
    Property Disciplina As String
    Property Data As String
    Property TextoComportamento As String
    Property NumProcesso As Integer
End Class
End Namespace
