' Plain data holder with text properties about a school, its administrative services and a student
' (birthplace, class, parents, process number), one Boolean flag and a preset report identifier.
Namespace Relatorios.Alunos.EB022b

    Public Class Formula

        Public Property NomeEscola As String

        Public Property NomeChefeSA As String

        Public Property ServicoAdmin As String

        Public Property NomeAluno As String

        ''' <summary>
        ''' Starts as False, so it stays False unless a caller sets it.
        ''' </summary>
        Public Property Estrangeiro As Boolean = False

        Public Property Naturalidade As String

        Public Property Freguesia As String

        Public Property Concelho As String

        Public Property Local As String

        Public Property Ano As String

        Public Property CicloEnsino As String

        ''' <summary>
        ''' Kept as a string, so no date parsing or format check happens here.
        ''' </summary>
        Public Property DataNascimento As String

        Public Property Turma As String

        Public Property NumAluno As String

        Public Property Situacao As String

        Public Property NomeMae As String

        Public Property NomePai As String

        Public Property Frequenta As String

        Public Property NumProcesso As String

        ''' <summary>
        ''' Preset to "EB022b", the same as the namespace suffix, and keeps that value unless a
        ''' caller assigns another.
        ''' </summary>
        Public Property IDRelatorio As String = "EB022b"

    End Class

End Namespace
