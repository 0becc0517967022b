' Holds the data for report EB074 as plain properties: Construtor carries school, staff and
' student details and derives Morada from the birthplace fields, while Formula pairs a subject
' with a grade.
Namespace Relatorios.Alunos.EB074

    Public Class Construtor
        Public Property IDRelatorio As String = "EB074"
        Public Property Escola As String

        Public Property ChefeSA As String : ' Deste Agrupamento de Escolas
        Public Property CargoServicosAdmin As String

        Public Property NomeAluno As String

        'FICHA PESSOAL DO ALUNO
        Public Property NomePai As String
        Public Property NomeMae As String
        ''' <summary>
        ''' Read-only and rebuilt on each read: when Estrangeiro is True it returns "natural de "
        ''' plus Naturalidade, otherwise it joins freguesia and concelho, so freguesia "X" and
        ''' concelho "Y" give "na freguesia de X, concelho de Y".
        ''' </summary>
        Public Readonly Property Morada As String
            Get
                If Estrangeiro = True Then
                    Return "natural de " & Naturalidade
                Else
                    Return "na freguesia de " & freguesia & ", concelho de " & concelho
                End If
            End Get
        End Property

        Public Property Estrangeiro As Boolean
        Public Property Naturalidade As String
        Public Property freguesia As String
        Public Property concelho As String

        Public Property ComAproveitamento As String
        Public Property DataNascimento As String

        Public Property Concluiu_Frequenta As String : ' {concluiu=1, não concluiu=2}
        Public Property AnoLetivoConclusao As String
        Public Property Ciclo As String
        Public Property Mencao As String
        Public Property NumProcesso As String
        Public Property ConcelhoEscola As String
        Public Property NumDocID As String
        Public Property TipoDocID As String

    End Class

    Public Class Formula
        Public Property Disciplina As String
        ''' <summary>
        ''' The grade is kept as text, not as a number.
        ''' </summary>
        Public Property Nota_4ano As String

    End Class

End Namespace
