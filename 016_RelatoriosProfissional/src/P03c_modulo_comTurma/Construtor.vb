' Plain holder of five string properties, none validated, so each stays Nothing until assigned.
Namespace P03c_modulo_comTurma
Public Class Construtor

    Public Property NomeMod As String
    Public Property AnoLetivo As String
    Public Property NomeDisciplina As String
    Public Property NomeModulo As String
    Public Property DataProfessor As String

End Class
End Namespace
