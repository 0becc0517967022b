' Plain data holder for P011; NomeMod starts as "P011", the rest as Nothing.
Namespace P011
Public Class Construtor
    Property NomeMod As String = "P011"
    Property NomeTurma As String
    Property NomeCurso As String
End Class
End Namespace
