' Plain string data for P092; only NomeMod has an initial value, "P092".
Namespace P092
Public Class Construtor
    Property NomeCurso As String
    Property AnoInicioFim As String
    Property NomeMod As String = "P092"
    Property NomeTurma As String
    Property DataDeXaY As String
    Property Professor As String
End Class
End Namespace
