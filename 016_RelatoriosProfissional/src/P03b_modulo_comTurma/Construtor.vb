' Holds text fields for one report header, such as school year, subject, module and direction
' role.
Namespace P03b_modulo_comTurma
Public Class Construtor

    Public Property NomeMod As String
    Public Property AnoLetivo As String
    Public Property NomeDisciplina As String
    Public Property NomeModulo As String

    Public Property CargoDireccao As String
    Public Property DataProfessor As String
End Class
End Namespace
