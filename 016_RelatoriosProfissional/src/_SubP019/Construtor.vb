' Plain data holder for five text properties with no logic or validation; each starts as Nothing
' until assigned.
Namespace _SubP019
    Public Class Construtor

        Public Property Componente As String

        Public Property NomeGrupo As String

        Public Property Disciplina As String

        Public Property Classificacao As String

        Public Property Valores As String

    End Class
End Namespace
