' Holds the data for one report as plain properties with no logic. It contains header strings,
' objects from three Sub_ namespaces, a per-student list and a flag. Every header string except
' Titulo starts as "--", so a field left unset shows that placeholder instead of being empty.
' Callers may fill the properties in any order, because nothing here validates or links them.
Namespace Relatorios.Alunos.RelatorioEB135_RFPAD
Public Class Formula
    Public Sub New()

    End Sub

#Region "Cabecalho"
    Public Property AnoLetivo As String = "--"
    Public Property NomeTurma As String = "--"
    Public Property Periodo As String = "--"
    Public Property AnoEscolar As String = "--"
    Public Property Titulo As String
#End Region

    ''' <summary>
    ''' Each Sub_ object here starts as Nothing, so a caller must assign it before anything reads
    ''' it.
    ''' </summary>
    Public Property ListaDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Formula

    Public Property CabecalhoDistribAvaliacoesPDisciplina As Sub_DistribuicaoAvaliacoesPorDisciplina.Cabecalho

    Public Property ListaAnaliseInsucessos As Sub_AnaliseInsucessoQualidadeSucessoPorDisciplina.Formula

    Public Property GraficoAvaliacaoTurma As Sub_GraficoAvaliacao.Dados

    ''' <summary>
    ''' The list is created when the object is built, so callers can Add rows straight away, unlike
    ''' the Sub_ properties.
    ''' </summary>
    Public Property ListaDistribAvaliacoesPAluno As New List(Of DistribuicaoAvaliacaoPALuno)
    ''' <summary>
    ''' This flag is only stored; it is not derived from the list or from any header count.
    ''' </summary>
    Public Property Maisde13Turmas As Boolean
    Public Property DiretorTurma As String = "--"

    ''' <summary>
    ''' Its 24 Turma slots each default to "--", matching the 24 NotaDisc slots of
    ''' DistribuicaoAvaliacaoPALuno.
    ''' </summary>
    Public Class CabecalhoDistribuicaoAvaliacaoPALuno

        Public Property Turma1 As String = "--"
        Public Property Turma2 As String = "--"
        Public Property Turma3 As String = "--"
        Public Property Turma4 As String = "--"
        Public Property Turma5 As String = "--"
        Public Property Turma6 As String = "--"
        Public Property Turma7 As String = "--"
        Public Property Turma8 As String = "--"
        Public Property Turma9 As String = "--"
        Public Property Turma10 As String = "--"
        Public Property Turma11 As String = "--"
        Public Property Turma12 As String = "--"
        Public Property Turma13 As String = "--"
        Public Property Turma14 As String = "--"
        Public Property Turma15 As String = "--"
        Public Property Turma16 As String = "--"
        Public Property Turma17 As String = "--"
        Public Property Turma18 As String = "--"
        Public Property Turma19 As String = "--"
        Public Property Turma20 As String = "--"
        Public Property Turma21 As String = "--"
        Public Property Turma22 As String = "--"
        Public Property Turma23 As String = "--"
        Public Property Turma24 As String = "--"
 
    End Class

    ''' <summary>
    ''' Holds one row per student, with grades kept as strings in numbered positions from 1 to 24.
    ''' </summary>
    Public Class DistribuicaoAvaliacaoPALuno

        Public Property Aluno As String = "--"
        Public Property NotaDisc1 As String
        Public Property NotaDisc2 As String
        Public Property NotaDisc3 As String
        Public Property NotaDisc4 As String
        Public Property NotaDisc5 As String
        Public Property NotaDisc6 As String
        Public Property NotaDisc7 As String
        Public Property NotaDisc8 As String
        Public Property NotaDisc9 As String
        Public Property NotaDisc10 As String
        Public Property NotaDisc11 As String
        Public Property NotaDisc12 As String
        Public Property NotaDisc13 As String
        Public Property NotaDisc14 As String
        Public Property NotaDisc15 As String
        Public Property NotaDisc16 As String
        Public Property NotaDisc17 As String
        Public Property NotaDisc18 As String
        Public Property NotaDisc19 As String
        Public Property NotaDisc20 As String
        Public Property NotaDisc21 As String
        Public Property NotaDisc22 As String
        Public Property NotaDisc23 As String
        Public Property NotaDisc24 As String
        ''' <summary>
        ''' Media is a Double, so an unset average reads 0, not "--" like the string fields.
        ''' </summary>
        Public Property Media As Double

        ''' <summary>
        ''' Negativas and Faltas are strings, so they keep the "--" placeholder until the caller
        ''' assigns them.
        ''' </summary>
        Public Property Negativas As String = "--"
        Public Property Faltas As String = "--"
    End Class

End Class
End Namespace
