' Plain container of string properties describing a student, their parents, identity document,
' course, and the school with the place and date of signing. It has no logic, so every value,
' dates included, is kept exactly as assigned, with no parsing or validation.
Namespace Relatorios.Alunos.AN04
    Public Class Construtor

        Public Property Diretor_Instituto As String

        Public Property SubDiretorPedagogico As String

        Public Property NomeAluno As String

        Public Property NomePai As String

        Public Property NomeMae As String

        Public Property Naturalidade As String

        Public Property Provincia As String

        Public Property DataNascimento As String

        Public Property Numero_BI As String

        Public Property ArquivoIdentificacao_BI As String

        Public Property DataEmissao_BI As String

        Public Property Regime As String

        Public Property AnoLetivo As String

        Public Property Curso As String

        Public Property AreaFormacao As String

        Public Property NumeroProcessoIndividual As String

        Public Property NumeroFolhaLivroTermos As String

        Public Property NomeEscola As String

        Public Property LocalidadeAssinatura As String

        ''' <summary>
        ''' The signature date is held as separate day, month and year strings rather than one date
        ''' value.
        ''' </summary>
        Public Property DiaAssinatura As String

        Public Property MesAssinatura As String

        Public Property AnoAssinatura As String

    End Class
End Namespace
