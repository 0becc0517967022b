' A data holder for one class report: header text, a chart image, and lists of nested row objects
' that callers fill and then read back. Most text properties start as "--", so any value a caller
' never assigns reads as that placeholder rather than Nothing. The five Classif totals are the
' only computed values: each read sums one integer column over ListaDistribAvaliacoesPDisciplina.
' The rows must therefore be added before the totals are read. Every other summary field is a
' plain string that callers must set to agree with the lists.
Imports System.Drawing

Namespace Relatorios.Alunos.RelatorioEB135_RFPrim
''' <summary>
''' The row types are nested inside this class, so outside code names them as
''' Formula.DistribuicaoAvaliacaoPDisciplina and so on. Nothing here checks that a list's rows agree
''' with the matching summary strings.
''' </summary>
Public Class Formula


    ''' <summary>
    ''' The "--" initializer runs once per new instance, so a fresh Formula always has printable
    ''' header text even if loading stops part way.
    ''' </summary>
    Public Property AnoLetivo As String = "--"
    Public Property NomeTurma As String = "--"
    Public Property Periodo As String = "--"
    Public Property AnoEscolar As String = "--"
    Public Property NumAlunos As String = "--"
    Public Property AlunosGenero As String = "--"
    ''' <summary>
    ''' Starts as an empty list, so the five totals below return 0.0 until rows are added. If a
    ''' caller replaces it with Nothing, every total getter throws NullReferenceException at the
    ''' ForEach call.
    ''' </summary>
    Public Property ListaDistribAvaliacoesPDisciplina As List(Of DistribuicaoAvaliacaoPDisciplina) = New List(Of DistribuicaoAvaliacaoPDisciplina)
    ''' <summary>
    ''' Recomputed on every read, with no cache. Rows with Classif1 = 3 and Classif1 = 5 give 8.0,
    ''' and adding or editing a row changes the next read. The Integer values are added into a
    ''' Double, so the result is Double even though the inputs are whole numbers.
    ''' </summary>
    Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif1 As Double
        Get
            ' The 0.0 literal makes the accumulator a Double. The lambda captures this local and
            ' adds to it, which VB closures allow, so the sum is ready once ForEach returns.
            Dim analisesgrupo = 0.0
            ListaDistribAvaliacoesPDisciplina.ForEach(Sub(r)
                                                          analisesgrupo += r.Classif1
                                                      End Sub)
            Return analisesgrupo
        End Get
    End Property
    ''' <summary>
    ''' Same summation as the Classif1 total, but over Classif2. An empty list gives 0.0.
    ''' </summary>
    Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif2 As Double
        Get
            Dim analisesgrupo = 0.0
            ListaDistribAvaliacoesPDisciplina.ForEach(Sub(r)
                                                          analisesgrupo += r.Classif2
                                                      End Sub)
            Return analisesgrupo
        End Get
    End Property
    ''' <summary>
    ''' Same summation pattern over Classif3. A row that never set Classif3 adds its Integer default
    ''' of 0.
    ''' </summary>
    Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif3 As Double
        Get
            Dim analisesgrupo = 0.0
            ListaDistribAvaliacoesPDisciplina.ForEach(Sub(r)
                                                          analisesgrupo += r.Classif3
                                                      End Sub)
            Return analisesgrupo
        End Get
    End Property
    ''' <summary>
    ''' Same summation pattern over Classif4.
    ''' </summary>
    Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif4 As Double
        Get
            Dim analisesgrupo = 0.0
            ListaDistribAvaliacoesPDisciplina.ForEach(Sub(r)
                                                          analisesgrupo += r.Classif4
                                                      End Sub)
            Return analisesgrupo
        End Get
    End Property
    ''' <summary>
    ''' Same summation pattern over Classif5. This is the last of the five computed totals, and the
    ''' percentage strings below are not derived from it.
    ''' </summary>
    Public ReadOnly Property DistribAvaliacoesPDisciplina_TotalClassif5 As Double
        Get
            Dim analisesgrupo = 0.0
            ListaDistribAvaliacoesPDisciplina.ForEach(Sub(r)
                                                          analisesgrupo += r.Classif5
                                                      End Sub)
            Return analisesgrupo
        End Get
    End Property
    ''' <summary>
    ''' These five percentage strings are set by callers and stay "--" otherwise. No code here links
    ''' them to the Classif totals above, so changing the list does not update them.
    ''' </summary>
    Public Property DistribAvaliacoesPDisciplina_TotalPencent1 As String = "--"
    Public Property DistribAvaliacoesPDisciplina_TotalPencent2 As String = "--"
    Public Property DistribAvaliacoesPDisciplina_TotalPencent3 As String = "--"
    Public Property DistribAvaliacoesPDisciplina_TotalPencent4 As String = "--"
    Public Property DistribAvaliacoesPDisciplina_TotalPencent5 As String = "--"

    ''' <summary>
    ''' Empty by default. Each AnaliseInsucesso row carries its own counts and percentages, and this
    ''' class keeps no total for them.
    ''' </summary>
    Public Property ListaAnaliseInsucessos As List(Of AnaliseInsucesso) = New List(Of AnaliseInsucesso)


    ''' <summary>
    ''' No initializer, so this is Nothing until a caller assigns an Image. The System.Drawing
    ''' import is needed for this type.
    ''' </summary>
    Public Property GraficoAvaliacaoTurma As Image

    ''' <summary>
    ''' The first of three groups (MT, MA, D), each with 17 numbered slots plus a Media slot. That
    ''' is the same count as the Disc1 to Disc17 slots of DistribuicaoAvaliacaoPALuno. All are
    ''' strings, so a caller must format any number before storing it here.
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
    Public Property DistribAvaliacoesPAluno_MTMedia As String = "--"

    ''' <summary>
    ''' The MA group uses the same layout as MT: 17 numbered strings and a Media string, all
    ''' defaulting to "--".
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
    ''' The D group uses the same layout again. No value is computed from the per-student lists, so
    ''' callers fill every slot.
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
    Public Property DistribAvaliacoesPAluno_DMedia As String = "--"

    ''' <summary>
    ''' A second block that repeats the MT, MA and D layout under the "2" prefix. It is stored
    ''' separately from the first block, and no code here copies values between the two.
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

    ''' <summary>
    ''' MA group of the second block, with 17 numbered strings and a Media string.
    ''' </summary>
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

    ''' <summary>
    ''' D group of the second block, with the same 17-plus-Media layout.
    ''' </summary>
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
    ''' Holds rows of the per-student type. It starts empty and is filled by callers.
    ''' </summary>
    Public Property ListaDistribAvaliacoesPAluno As List(Of DistribuicaoAvaliacaoPALuno) = New List(Of DistribuicaoAvaliacaoPALuno)

    ''' <summary>
    ''' A separate list of the same row type. Rows added to one list do not appear in the other.
    ''' </summary>
    Public Property ListaDistribAvaliacoesPAluno2 As List(Of DistribuicaoAvaliacaoPALuno) = New List(Of DistribuicaoAvaliacaoPALuno)

    ''' <summary>
    ''' These two lists use different row types: AnaliseEstatisticaTurma holds descriptor, class and
    ''' year text, while AnaliseEstatisticaTurma5b holds negative-count, student-count and
    ''' percentage text.
    ''' </summary>
    Public Property ListaAnalisesEstatisticaTurma5a As List(Of AnaliseEstatisticaTurma) = New List(Of AnaliseEstatisticaTurma)
    Public Property ListaAnalisesEstatisticaTurma5b As List(Of AnaliseEstatisticaTurma5b) = New List(Of AnaliseEstatisticaTurma5b)


    ''' <summary>
    ''' The row list and the five summary strings below are independent. Nothing sums the rows'
    ''' TotalTurma or MediaTurma into these fields, so callers must keep them consistent.
    ''' </summary>
    Public Property ListaDistribAvaliacaoAlunosMaiorNivel As List(Of DistribuicaoAvaliacaoAlunosMaiorNivel) = New List(Of DistribuicaoAvaliacaoAlunosMaiorNivel)
    Public Property DistribAvaliacaoAlunosMaiorNivel_TotalTurma As String = "--"
    Public Property DistribAvaliacaoAlunosMaiorNivel_TotalAno As String = "--"
    Public Property DistribAvaliacaoAlunosMaiorNivel_MediaTurma As String = "--"
    Public Property DistribAvaliacaoAlunosMaiorNivel_MediaAno As String = "--"
    Public Property DistribAvaliacaoAlunosMaiorNivel_Desvio As String = "--"

    ''' <summary>
    ''' Same shape as the higher-level group: a row list plus five caller-set summary strings, all
    ''' defaulting to "--".
    ''' </summary>
    Public Property ListaDistribAvaliacaoAlunosMenorNivel As List(Of DistribuicaoAvaliacaoAlunosMenorNivel) = New List(Of DistribuicaoAvaliacaoAlunosMenorNivel)
    Public Property DistribAvaliacaoAlunosMenorNivel_TotalTurma As String = "--"
    Public Property DistribAvaliacaoAlunosMenorNivel_TotalAno As String = "--"
    Public Property DistribAvaliacaoAlunosMenorNivel_MediaTurma As String = "--"
    Public Property DistribAvaliacaoAlunosMenorNivel_MediaAno As String = "--"
    Public Property DistribAvaliacaoAlunosMenorNivel_Desvio As String = "--"

    ''' <summary>
    ''' Unlike the two groups above, this one has only two summary totals at this level, even though
    ''' its row type also carries MediaTurma, MediaAno and Desvio.
    ''' </summary>
    Public Property ListaDistribAvaliacaoAlunosNivelEncarregado As List(Of DistribuicaoAvaliacaoAlunosNivelEncarregado) = New List(Of DistribuicaoAvaliacaoAlunosNivelEncarregado)
    Public Property DistribAvaliacaoAlunosNivelEncarregado_TotalTurma As String = "--"
    Public Property DistribAvaliacaoAlunosNivelEncarregado_TotalAno As String = "--"


    ''' <summary>
    ''' The summary strings for the gender group come before their list. Like the other groups, they
    ''' are set by callers and not derived from the rows.
    ''' </summary>
    Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaTurma As String = "--"
    Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalTurma As String = "--"
    Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_TotalAno As String = "--"
    Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_MediaAno As String = "--"
    Public Property DistribAvaliacaoAlunosEmfuncaoDoGenero_Desvio As String = "--"

    ''' <summary>
    ''' Starts empty. Its rows hold TotalTurma and TotalAno as strings with no default, so those
    ''' fields read as Nothing until assigned.
    ''' </summary>
    Public Property ListaDistribAvaliacaoAlunosEmfuncaoDoGenero As List(Of DistribAvaliacaoAlunosEmfuncaoDoGeneroLista) = New List(Of DistribAvaliacaoAlunosEmfuncaoDoGeneroLista)

    ''' <summary>
    ''' Rows of this type store TotalTurma and TotalAno as Integer, while the two summary fields
    ''' below are strings. A caller must convert between the two.
    ''' </summary>
    Public Property ListaDistribAvaliacaoAlunosEmfuncaoDoEscalao As List(Of DistribAvaliacaoAlunosEmfuncaoDoEscalaoLista) = New List(Of DistribAvaliacaoAlunosEmfuncaoDoEscalaoLista)
    Public Property DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalTurma As String = "--"
    Public Property DistribAvaliacaoAlunosEmfuncaoDoEscalao_TotalAno As String = "--"


    ''' <summary>
    ''' Empty by default. Each Lista row is a text block made of three strings.
    ''' </summary>
    Public Property ListaListaF As List(Of Lista) = New List(Of Lista)
    ''' <summary>
    ''' A plain header string that defaults to "--" like the other header fields.
    ''' </summary>
    Public Property DiretorTurma As String = "--"



    ''' <summary>
    ''' One row per discipline. The Classificacao1 to Classificacao5 strings and the Classif1 to
    ''' Classif5 integers are separate fields. Only the integers feed the Formula totals, so setting
    ''' just the strings leaves those totals at 0.
    ''' </summary>
    Public Class DistribuicaoAvaliacaoPDisciplina
        Public Property Disciplina As String = "--"
        Public Property Classificacao1 As String = "--"
        Public Property Classificacao2 As String = "--"
        Public Property Classificacao3 As String = "--"
        Public Property Classificacao4 As String = "--"
        Public Property Classificacao5 As String = "--"
        ''' <summary>
        ''' Integer properties default to 0, so a row added without these values adds nothing to the
        ''' corresponding total.
        ''' </summary>
        Public Property Classif1 As Integer
        Public Property Classif2 As Integer
        Public Property Classif3 As Integer
        Public Property Classif4 As Integer
        Public Property Classif5 As Integer
        ''' <summary>
        ''' Double and Integer fields default to 0, not "--". An unset numeric value is therefore
        ''' indistinguishable from a real zero.
        ''' </summary>
        Public Property ClassifM As Double
        Public Property AulasP As Integer
        Public Property AulasD As Integer
        Public Property FaltasD As Integer
        Public Property Percentagem As Double
    End Class

    ''' <summary>
    ''' The text fields Insucesso and Sucesso sit alongside the numeric counts and percentages. No
    ''' code links them, so each form must be filled on its own.
    ''' </summary>
    Public Class AnaliseInsucesso
        Public Property Insucesso As String = "--"
        Public Property Sucesso As String = "--"
        Public Property Disciplina As String = "--"
        Public Property NumeroInsucesso As Integer
        Public Property PercentagemInsucesso As Double
        Public Property NumeroSucesso As Integer
        Public Property PercentagemSucesso As Double
    End Class

    ''' <summary>
    ''' One row per student with 17 paired Disc and NotaDisc string slots. Media, NumNegativas and
    ''' Faltas are strings too, so any arithmetic over them needs parsing first.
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
        Public Property Media As String = "--"
        Public Property NumNegativas As String = "--"
        Public Property Faltas As String = "--"
    End Class

    ''' <summary>
    ''' A three-string row. All fields default to "--".
    ''' </summary>
    Public Class AnaliseEstatisticaTurma
        Public Property Descritor As String = "--"
        Public Property Turma As String = "--"
        Public Property Ano As String = "--"
    End Class

    ''' <summary>
    ''' All three fields are strings, including the counts and the percentage.
    ''' </summary>
    Public Class AnaliseEstatisticaTurma5b
        Public Property NumNegativas As String = "--"
        Public Property NumAlunos As String = "--"
        Public Property PercentagemAlunos As String = "--"
    End Class


    ''' <summary>
    ''' TotalTurma and TotalAno have no initializer, so they are Nothing until set, while the other
    ''' four fields default to "--". Code that reads them must allow for Nothing.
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
    ''' Same layout and same Nothing-valued TotalTurma and TotalAno as the higher-level row type.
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
    ''' Here TotalTurma and TotalAno are Integer, so they default to 0 rather than Nothing.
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
    ''' TotalTurma and TotalAno are strings without defaults, so they read as Nothing until
    ''' assigned.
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
    ''' The totals are Integer and default to 0. The media and deviation fields stay strings
    ''' defaulting to "--".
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
    ''' A text block with a label (alinea), a title and body text, all defaulting to "--".
    ''' </summary>
    Public Class Lista
        Public Property alinea As String = "--"
        Public Property TituloAlinea As String = "--"
        Public Property Texto As String = "--"
    End Class

End Class

End Namespace
