' Holds the values behind one report: the nested Formula class has text fields that start as "--",
' five totals worked out on demand from the items of an evaluation list, and nested classes whose
' instances each hold one set of values for a table. Whatever fills the class assigns the string
' fields and the list. Readers get the five totals back, each one summed from an integer field of
' every list item at the moment it is read. The list is the only state the totals share, so it
' must be in place before any total is read. Nothing here converts, checks or formats values, so
' each string keeps the text it was given.
Namespace Relatorios.Alunos
Partial Public Class RelatorioEB135_RFP


    ''' <summary>
    ''' Formula does no calculation apart from the five Classif totals. Every other member either
    ''' keeps its "--" initial value, stays at the type's default, or holds whatever a caller
    ''' assigned.
    ''' </summary>
    Public Class Formula

        ''' <summary>
        ''' Starts as the text "--" and not as a number, so a reader that shows it before anything
        ''' is assigned prints "--" rather than 0 or an empty cell.
        ''' </summary>
        Public Property NumAlunos As String = "--"
        Public Property AlunosGenero As String = "--"

        ''' <summary>
        ''' The five totals below read only the integer Classif1 to Classif5 of each item. The
        ''' string Classificacao1 to Classificacao5 are never summed.
        ''' </summary>
        ''' <summary>
        ''' Recomputed on every read by walking the whole list, with no caching, so the total always
        ''' matches the list's current items. An empty list gives 0. Each integer Classif1 is
        ''' widened into a Double accumulator, so the sum cannot overflow Integer. For example,
        ''' items with Classif1 of 3, 5 and 0 give 8.0. If the list property has been set to
        ''' Nothing, reading this throws.
        ''' </summary>
        Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif1 As Double
            Get
                ' No initializer is needed here, because VB starts a Double local at 0.0. That
                ' starting value is what the getter returns when the lambda below never runs.
                Dim retorno As Double
                ' The lambda is a Sub that captures retorno, so each += updates this same local
                ' and does not work on a copy. Items are added in list order. Since every addend
                ' is a whole number, the Double sum stays exact until it is far beyond any
                ' Integer.
                ListaDistribAvaliacoesPDisciplina.Avaliacoes.ForEach(Sub(s) retorno += s.Classif1)
                ' A new sum is returned on every read. Two reads that have items added or changed
                ' between them can give different values.
                Return retorno
            End Get
        End Property
        ''' <summary>
        ''' Same walk as the Classif1 total, but over Classif2. For example, items with Classif2 of
        ''' 1, 0 and 4 give 5.0, and an empty list gives 0.0.
        ''' </summary>
        Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif2 As Double
            Get
                Dim retorno As Double
                ListaDistribAvaliacoesPDisciplina.Avaliacoes.ForEach(Sub(s) retorno += s.Classif2)
                Return retorno
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, over Classif3. It reads the same list reference as the other four totals,
        ''' so all five see the same items if read without changes in between.
        ''' </summary>
        Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif3 As Double
            Get
                Dim retorno As Double
                ListaDistribAvaliacoesPDisciplina.Avaliacoes.ForEach(Sub(s) retorno += s.Classif3)
                Return retorno
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, over Classif4. The lambda adds Classif4 and no other field, so a Classif4
        ''' of 0 adds nothing and a negative value lowers the total.
        ''' </summary>
        Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif4 As Double
            Get
                Dim retorno As Double
                ListaDistribAvaliacoesPDisciplina.Avaliacoes.ForEach(Sub(s) retorno += s.Classif4)
                Return retorno
            End Get
        End Property
        ''' <summary>
        ''' Same pattern, over Classif5. As with the other four, the matching string Classificacao5
        ''' on each item has no effect on the result.
        ''' </summary>
        Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif5 As Double
            Get
                Dim retorno As Double
                ListaDistribAvaliacoesPDisciplina.Avaliacoes.ForEach(Sub(s) retorno += s.Classif5)
                Return retorno
            End Get
        End Property
        ''' <summary>
        ''' Unlike the five totals above, these five percentage strings are stored values. No code
        ''' in the class derives them from the totals or from the item count, so they stay "--"
        ''' until a caller assigns text.
        ''' </summary>
        Public Property DistribAvaliacoesPDisciplina_TotalPencent1 As String = "--"
        Public Property DistribAvaliacoesPDisciplina_TotalPencent2 As String = "--"
        Public Property DistribAvaliacoesPDisciplina_TotalPencent3 As String = "--"
        Public Property DistribAvaliacoesPDisciplina_TotalPencent4 As String = "--"
        Public Property DistribAvaliacoesPDisciplina_TotalPencent5 As String = "--"





        ''' <summary>
        ''' This block holds 17 numbered MT values plus an MTMedia value, all as text. The numbers 1
        ''' to 17 line up with the 17 Disc and NotaDisc slots of DistribuicaoAvaliacaoPALuno.
        ''' Nothing links them in code, so keeping the numbering in step is up to whoever assigns
        ''' them.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_MT1 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT2 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT3 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT4 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT5 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT6 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT7 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT8 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT9 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT10 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT11 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT12 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT13 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT14 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT15 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT16 As String = "--"
        Public Property DistribAvaliacoesPAluno_MT17 As String = "--"
        ''' <summary>
        ''' MTMedia is its own stored string. It is not averaged from MT1 to MT17, so changing one
        ''' of those leaves it as it was.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_MTMedia As String = "--"
        ''' <summary>
        ''' MA1 to MA17 and MAMedia repeat the 17-plus-one layout of the MT block. They are
        ''' independent fields with the same "--" start value.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_MA1 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA2 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA3 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA4 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA5 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA6 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA7 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA8 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA9 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA10 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA11 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA12 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA13 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA14 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA15 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA16 As String = "--"
        Public Property DistribAvaliacoesPAluno_MA17 As String = "--"
        Public Property DistribAvaliacoesPAluno_MAMedia As String = "--"
        ''' <summary>
        ''' D1 to D17 and DMedia finish the third 17-plus-one block of this group. As in the others,
        ''' no value here is computed from its neighbours.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_D1 As String = "--"
        Public Property DistribAvaliacoesPAluno_D2 As String = "--"
        Public Property DistribAvaliacoesPAluno_D3 As String = "--"
        Public Property DistribAvaliacoesPAluno_D4 As String = "--"
        Public Property DistribAvaliacoesPAluno_D5 As String = "--"
        Public Property DistribAvaliacoesPAluno_D6 As String = "--"
        Public Property DistribAvaliacoesPAluno_D7 As String = "--"
        Public Property DistribAvaliacoesPAluno_D8 As String = "--"
        Public Property DistribAvaliacoesPAluno_D9 As String = "--"
        Public Property DistribAvaliacoesPAluno_D10 As String = "--"
        Public Property DistribAvaliacoesPAluno_D11 As String = "--"
        Public Property DistribAvaliacoesPAluno_D12 As String = "--"
        Public Property DistribAvaliacoesPAluno_D13 As String = "--"
        Public Property DistribAvaliacoesPAluno_D14 As String = "--"
        Public Property DistribAvaliacoesPAluno_D15 As String = "--"
        Public Property DistribAvaliacoesPAluno_D16 As String = "--"
        Public Property DistribAvaliacoesPAluno_D17 As String = "--"
        ''' <summary>
        ''' Last field of the first set. The second set below repeats all 54 names with "2" in the
        ''' prefix, and nothing copies values between the two sets.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno_DMedia As String = "--"

        ''' <summary>
        ''' A second, independent copy of the MT, MA and D layout. Any value a report needs here
        ''' must be assigned separately from the first set.
        ''' </summary>
        Public Property DistribAvaliacoesPAluno2_MT1 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT2 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT3 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT4 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT5 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT6 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT7 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT8 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT9 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT10 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT11 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT12 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT13 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT14 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT15 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT16 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MT17 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MTMedia As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA1 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA2 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA3 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA4 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA5 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA6 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA7 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA8 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA9 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA10 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA11 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA12 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA13 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA14 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA15 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA16 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MA17 As String = "--"
        Public Property DistribAvaliacoesPAluno2_MAMedia As String = "--"
        Public Property DistribAvaliacoesPAluno2_D1 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D2 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D3 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D4 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D5 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D6 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D7 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D8 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D9 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D10 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D11 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D12 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D13 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D14 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D15 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D16 As String = "--"
        Public Property DistribAvaliacoesPAluno2_D17 As String = "--"
        Public Property DistribAvaliacoesPAluno2_DMedia As String = "--"




        ''' <summary>
        ''' Scalar totals, averages and a Desvio for the higher-level group, all kept as text. The
        ''' nested DistribuicaoAvaliacaoAlunosMaiorNivel class has properties with the same
        ''' suffixes, but nothing here fills these from its instances.
        ''' </summary>
        Public Property DistribAvaliacaoAlunosMaiorNivel_TotalTurma As String = "--"
        Public Property DistribAvaliacaoAlunosMaiorNivel_TotalAno As String = "--"
        Public Property DistribAvaliacaoAlunosMaiorNivel_MediaTurma As String = "--"
        Public Property DistribAvaliacaoAlunosMaiorNivel_MediaAno As String = "--"
        Public Property DistribAvaliacaoAlunosMaiorNivel_Desvio As String = "--"

        ''' <summary>
        ''' Same five suffixes as the block above, for the lower-level group, each starting at "--".
        ''' </summary>
        Public Property DistribAvaliacaoAlunosMenorNivel_TotalTurma As String = "--"
        Public Property DistribAvaliacaoAlunosMenorNivel_TotalAno As String = "--"
        Public Property DistribAvaliacaoAlunosMenorNivel_MediaTurma As String = "--"
        Public Property DistribAvaliacaoAlunosMenorNivel_MediaAno As String = "--"
        Public Property DistribAvaliacaoAlunosMenorNivel_Desvio As String = "--"


        ''' <summary>
        ''' This group keeps only the two totals as Formula fields. Its nested class also has
        ''' MediaTurma, MediaAno and Desvio, which have no counterpart at this level.
        ''' </summary>
        Public Property DistribAvaliacaoAlunosNivelEncarregado_TotalTurma As String = "--"
        Public Property DistribAvaliacaoAlunosNivelEncarregado_TotalAno As String = "--"

        ''' <summary>
        ''' The five gender-group values are declared in a different order from the other groups
        ''' (MediaTurma first), but order does not matter because each is reached by name.
        ''' </summary>
        Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaTurma As String = "--"
        Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalTurma As String = "--"
        Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalAno As String = "--"
        Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaAno As String = "--"
        Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_Desvio As String = "--"


        ''' <summary>
        ''' Like the NivelEncarregado group, only the two totals appear here. Both are strings,
        ''' while the nested Escalao class keeps its totals as Integer.
        ''' </summary>
        Public Property DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalTurma As String = "--"
        Public Property DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalAno As String = "--"




        ''' <summary>
        ''' Its Classif1 to Classif5 have the names the five Formula totals read from each list
        ''' item. Those Integer fields start at 0, so an item whose counts were never assigned adds
        ''' nothing to any total.
        ''' </summary>
        Public Class DistribuicaoAvaliacaoPDisciplina
            Public Property Disciplina As String = "--"
            ''' <summary>
            ''' The five Classificacao strings sit beside the integer Classif fields, and nothing
            ''' keeps a string and its integer in agreement. A caller can show one while the totals
            ''' use the other.
            ''' </summary>
            Public Property Classificacao1 As String = "--"
            Public Property Classificacao2 As String = "--"
            Public Property Classificacao3 As String = "--"
            Public Property Classificacao4 As String = "--"
            Public Property Classificacao5 As String = "--"
            Public Property Classif1 As Integer
            Public Property Classif2 As Integer
            Public Property Classif3 As Integer
            Public Property Classif4 As Integer
            Public Property Classif5 As Integer
            ''' <summary>
            ''' ClassifM is a Double, unlike the integer Classif fields. It is not part of the five
            ''' totals, and nothing in the class computes it from them.
            ''' </summary>
            Public Property ClassifM As Double
            ''' <summary>
            ''' AulasP, AulasD and FaltasD are Integer and start at 0, so an unset count reads as
            ''' zero and not as "--".
            ''' </summary>
            Public Property AulasP As Integer
            Public Property AulasD As Integer
            Public Property FaltasD As Integer
            ''' <summary>
            ''' Percentagem is a Double that starts at 0.0. No code here derives it from the counts
            ''' or the classifications.
            ''' </summary>
            Public Property Percentagem As Double
        End Class

        ''' <summary>
        ''' It holds each outcome twice: as "--"-initialized text in Insucesso and Sucesso, and as
        ''' typed numbers below. Neither form is kept in step with the other.
        ''' </summary>
        Public Class AnaliseInsucesso
            Public Property Insucesso As String = "--"
            Public Property Sucesso As String = "--"
            Public Property Disciplina As String = "--"
            ''' <summary>
            ''' The integer counts and Double percentages start at 0 and 0.0, and nothing checks
            ''' their range.
            ''' </summary>
            Public Property NumeroInsucesso As Integer
            Public Property PercentagemInsucesso As Double
            Public Property NumeroSucesso As Integer
            Public Property PercentagemSucesso As Double

        End Class

        ''' <summary>
        ''' It holds one name plus 17 numbered pairs of Disc and NotaDisc text. Pair n belongs
        ''' together by number only.
        ''' </summary>
        Public Class DistribuicaoAvaliacaoPALuno
            Public Property Aluno As String = "--"
            Public Property Disc1 As String = "--"
            Public Property Disc2 As String = "--"
            Public Property Disc3 As String = "--"
            Public Property Disc4 As String = "--"
            Public Property Disc5 As String = "--"
            Public Property Disc6 As String = "--"
            Public Property Disc7 As String = "--"
            Public Property Disc8 As String = "--"
            Public Property Disc9 As String = "--"
            Public Property Disc10 As String = "--"
            Public Property Disc11 As String = "--"
            Public Property Disc12 As String = "--"
            Public Property Disc13 As String = "--"
            Public Property Disc14 As String = "--"
            Public Property Disc15 As String = "--"
            Public Property Disc16 As String = "--"
            Public Property Disc17 As String = "--"
            ''' <summary>
            ''' NotaDisc values are text, not numbers, so a value such as "--" or an empty string
            ''' can be stored with no error. Any arithmetic on them would have to convert them
            ''' first.
            ''' </summary>
            Public Property NotaDisc1 As String = "--"
            Public Property NotaDisc2 As String = "--"
            Public Property NotaDisc3 As String = "--"
            Public Property NotaDisc4 As String = "--"
            Public Property NotaDisc5 As String = "--"
            Public Property NotaDisc6 As String = "--"
            Public Property NotaDisc7 As String = "--"
            Public Property NotaDisc8 As String = "--"
            Public Property NotaDisc9 As String = "--"
            Public Property NotaDisc10 As String = "--"
            Public Property NotaDisc11 As String = "--"
            Public Property NotaDisc12 As String = "--"
            Public Property NotaDisc13 As String = "--"
            Public Property NotaDisc14 As String = "--"
            Public Property NotaDisc15 As String = "--"
            Public Property NotaDisc16 As String = "--"
            Public Property NotaDisc17 As String = "--"
            ''' <summary>
            ''' Media, NumNegativas and Faltas are also text. They are not computed from the
            ''' NotaDisc fields and must be assigned directly.
            ''' </summary>
            Public Property Media As String = "--"
            Public Property NumNegativas As String = "--"
            Public Property Faltas As String = "--"
        End Class

        ''' <summary>
        ''' Holds a single "--"-initialized string and nothing else.
        ''' </summary>
        Public Class AnaliseEstatisticaTurma
            Public Property Ano As String = "--"
        End Class

        ''' <summary>
        ''' All three values are strings, so PercentagemAlunos is not computed from NumNegativas and
        ''' NumAlunos.
        ''' </summary>
        Public Class AnaliseEstatisticaTurma5b
            Public Property NumNegativas As String = "--"
            Public Property NumAlunos As String = "--"
            Public Property PercentagemAlunos As String = "--"
        End Class

        ''' <summary>
        ''' TotalTurma and TotalAno have no initializer, so they start as Nothing, while the three
        ''' other strings start as "--". A reader that prints an unset total gets Nothing, not "--".
        ''' </summary>
        Public Class DistribuicaoAvaliacaoAlunosMaiorNivel
            Public Property Habilitacao As String = "--"
            Public Property TotalTurma As String
            Public Property TotalAno As String
            Public Property MediaTurma As String = "--"
            Public Property MediaAno As String = "--"
            Public Property Desvio As String = "--"

        End Class

        ''' <summary>
        ''' Same layout as the higher-level class, down to the totals that start as Nothing while
        ''' the other strings start as "--".
        ''' </summary>
        Public Class DistribuicaoAvaliacaoAlunosMenorNivel
            Public Property Habilitacao As String = "--"
            Public Property TotalTurma As String
            Public Property TotalAno As String
            Public Property MediaTurma As String = "--"
            Public Property MediaAno As String = "--"
            Public Property Desvio As String = "--"
        End Class

        ''' <summary>
        ''' Here TotalTurma and TotalAno are Integer. They start at 0 instead of Nothing, so a
        ''' reader cannot tell an unset total from a true zero.
        ''' </summary>
        Public Class DistribuicaoAvaliacaoAlunosNivelEncarregado
            Public Property Habilitacao As String = "--"
            Public Property TotalTurma As Integer
            Public Property TotalAno As Integer
            Public Property MediaTurma As String = "--"
            Public Property MediaAno As String = "--"
            Public Property Desvio As String = "--"
        End Class

        ''' <summary>
        ''' Same layout as the higher-level class, again with the two totals starting as Nothing
        ''' instead of "--".
        ''' </summary>
        Public Class DistribAvaliacaoAlunosEmfuncaoDoGeneroLista
            Public Property Habilitacao As String = "--"
            Public Property TotalTurma As String
            Public Property TotalAno As String
            Public Property MediaTurma As String = "--"
            Public Property MediaAno As String = "--"
            Public Property Desvio As String = "--"
        End Class

        ''' <summary>
        ''' Like the NivelEncarregado class, the totals are Integer and start at 0, while the three
        ''' other values are text starting at "--".
        ''' </summary>
        Public Class DistribAvaliacaoAlunosEmfuncaoDoEscalaoLista
            Public Property Habilitacao As String = "--"
            Public Property TotalTurma As Integer
            Public Property TotalAno As Integer
            Public Property MediaTurma As String = "--"
            Public Property MediaAno As String = "--"
            Public Property Desvio As String = "--"
        End Class

        ''' <summary>
        ''' It holds three text values, each starting at "--". Nothing in the class enforces any
        ''' order or numbering across instances.
        ''' </summary>
        Public Class Lista
            Public Property alinea As String = "--"
            Public Property TituloAlinea As String = "--"
            Public Property Texto As String = "--"
        End Class

    End Class

End Class
End Namespace
