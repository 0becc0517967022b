' Plain data holder for one report: school, a date kept as three strings, direction details,
' student identity and course, plus a list of clauses.
Namespace Relatorios.Alunos.EB112
    Public Class Formula

        Property NomeEscola As String
        ''' <summary>
        ''' Preset to the report code, so each new instance carries it unless it is overwritten.
        ''' </summary>
        Property IDRelatorio As String = "EB112"

        Property Dia As String
        Property Mes As String
        Property Ano As String

        Property CargoDireccao As String
        Property NomePresCE As String

        Property NomeAluno As String
        Property TipoIdent As String
        Property NIdentificacao As String
        Property Morada As String
        Property Curso As String

        ''' <summary>
        ''' Created empty with each instance, so callers can add clauses without first checking for
        ''' Nothing.
        ''' </summary>
        Property Clausulas As New List(Of Clausula)

        Class Clausula

            Public Property Clausula As String
            Property Titulo As String
            Property Descricao As String
        End Class

    End Class

End Namespace
