' Plain data holder of six string properties and one Boolean flag, with no validation or logic.
Namespace _SubP019b
    Public Class Formula

        ''' <summary>
        ''' Unassigned strings stay Nothing, and the flag stays False.
        ''' </summary>
        Public Property Componente As String
        Public Property Ordem As String
        Public Property Disciplina As String
        Public Property CampoExtra1 As String
        Public Property Classificacao As String
        Public Property Modulo As String
        Public Property EscondeNotasModulos As Boolean

    End Class
End Namespace
