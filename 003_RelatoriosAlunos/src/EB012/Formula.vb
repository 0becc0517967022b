' Holds the data for one student's report: the student's identity details, a list of simple
' evaluation rows, a list of per-subject annual rows, and four numbered sets of absence and
' final-result totals. Callers fill the properties directly. The read-only Tem* properties are
' derived from that data on each read, so they always match the current contents. Every text field
' that has a "--" default keeps that placeholder until it is assigned, so an unfilled slot still
' shows something.
Imports System.Drawing

Namespace Relatorios.Alunos.EB012
Public Class Formula
    Public Property Aluno As DadosAluno

    ''' <summary>
    ''' A setter can replace the list with Nothing, so the null check comes before Any(). Both
    ''' Nothing and an empty list give False.
    ''' </summary>
    Public ReadOnly Property TemAvaliacoesSimples As Boolean
        Get
            Return Me.Avaliacoes IsNot Nothing AndAlso Me.Avaliacoes.Any()
        End Get
    End Property
    Public ReadOnly Property TemAvaliacoesAnuais As Boolean
        Get
            Return Me.AvaliacoesAnuais IsNot Nothing AndAlso Me.AvaliacoesAnuais.Any()
        End Get
    End Property

    ''' <summary>
    ''' Unlike the Tem* properties around it, this flag is not derived from any list. It stays False
    ''' until a caller sets it.
    ''' </summary>
    Public Property TemFaltasDias As Boolean

    Public Property GrupoAvaliacoes As String

    Public Property Avaliacoes As New List(Of Avaliacao)

    Public Property AvaliacoesAnuais As New List(Of AvaliacaoAnual)

    ''' <summary>
    ''' These come in sets suffixed 1 to 4, one slot per suffix for totals, unjustified counts and
    ''' final results. They are strings, so a caller can store any text and not just numbers.
    ''' </summary>
    Public Property TotalFaltas1 As String = "--"
    Public Property TotalFaltas2 As String = "--"
    Public Property TotalFaltas3 As String = "--"
    Public Property TotalFaltas4 As String = "--"

    Public Property Injustificadas1 As String = "--"
    Public Property Injustificadas2 As String = "--"
    Public Property Injustificadas3 As String = "--"
    Public Property Injustificadas4 As String = "--"

    Public Property ResultadoFinal1 As String = "--"
    Public Property ResultadoFinal2 As String = "--"
    Public Property ResultadoFinal3 As String = "--"
    Public Property ResultadoFinal4 As String = "--"

    ''' <summary>
    ''' Identity and free-text details for the student. The three text fields default to "" rather
    ''' than Nothing, so their Tem* checks start out False.
    ''' </summary>
    Public Class DadosAluno
        Public Property NumProcesso As String
        Public Property NomeAluno As String
        Public Property Naturalidade As String
        Public Property NomePai As String
        Public Property NomeMae As String
        Public Property DataNascimento As String
        Public Property Freguesia As String
        Public Property Concelho As String
        Public Property FotografiaAluno As Image
        Public Property TipoDocID As String
        Public Property NumDocID As String
        Public Property Transferencia As String = ""
        Public Property Legenda As String = ""
        Public Property Observacoes As String = ""

        Public ReadOnly Property TemTransferencia As Boolean
            Get
                ' A value made only of whitespace counts as absent. For example, " " gives False.
                Return Not String.IsNullOrWhiteSpace(Me.Transferencia)
            End Get
        End Property

        Public ReadOnly Property TemObservacoes As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(Me.Observacoes)
            End Get
        End Property

        Public ReadOnly Property TemLegenda As Boolean
            Get
                Return Not String.IsNullOrWhiteSpace(Me.Legenda)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One simple evaluation entry, collected in Formula.Avaliacoes. Its fields have no defaults
    ''' and stay Nothing until assigned.
    ''' </summary>
    Public Class Avaliacao
        Public Property AnoEscolaridade As String
        Public Property AnoLectivo As String
        Public Property EstabelecimentoEnsino As String
        Public Property ProfessorFrequencia As String
        Public Property FaltasDadas As String
        Public Property ResultadoFinal As String
        Public Property DirectorEscola As String
    End Class

    ''' <summary>
    ''' One row per Disciplina, collected in Formula.AvaliacoesAnuais. The fields repeat in four
    ''' sets suffixed 1 to 4, and each set has the same shape. All of them default to "--".
    ''' </summary>
    Public Class AvaliacaoAnual
        Public Property Disciplina As String = "--"
        Public Property NumeroOrdem1 As String = "--"
        Public Property NumeroOrdem2 As String = "--"
        Public Property NumeroOrdem3 As String = "--"
        Public Property NumeroOrdem4 As String = "--"
        Public Property AnoEscolar1 As String = "--"
        Public Property Ano1 As String = "--"
        Public Property Turma1 As String = "--"

        ''' <summary>
        ''' The three period marks and the CE, CI, FT and FI columns for set 1. Sets 2 to 4 below
        ''' repeat this layout with their own suffix.
        ''' </summary>
        Public Property PrimeiroPeriodo1 As String = "--"
        Public Property SegundoPeriodo1 As String = "--"
        Public Property TerceiroPeriodo1 As String = "--"
        Public Property CE1 As String = "--"
        Public Property CI1 As String = "--"
        Public Property FT1 As String = "--"
        Public Property FI1 As String = "--"

        Public Property AnoEscolar2 As String = "--"
        Public Property Ano2 As String = "--"
        Public Property Turma2 As String = "--"

        Public Property PrimeiroPeriodo2 As String = "--"
        Public Property SegundoPeriodo2 As String = "--"
        Public Property TerceiroPeriodo2 As String = "--"
        Public Property CE2 As String = "--"
        Public Property CI2 As String = "--"
        Public Property FT2 As String = "--"
        Public Property FI2 As String = "--"

        Public Property AnoEscolar3 As String = "--"
        Public Property Ano3 As String = "--"
        Public Property Turma3 As String = "--"

        Public Property PrimeiroPeriodo3 As String = "--"
        Public Property SegundoPeriodo3 As String = "--"
        Public Property TerceiroPeriodo3 As String = "--"
        Public Property CE3 As String = "--"
        Public Property CI3 As String = "--"
        Public Property FT3 As String = "--"
        Public Property FI3 As String = "--"

        Public Property AnoEscolar4 As String = "--"
        Public Property Ano4 As String = "--"
        Public Property Turma4 As String = "--"

        Public Property PrimeiroPeriodo4 As String = "--"
        Public Property SegundoPeriodo4 As String = "--"
        Public Property TerceiroPeriodo4 As String = "--"
        Public Property CE4 As String = "--"
        Public Property CI4 As String = "--"
        Public Property FT4 As String = "--"
        Public Property FI4 As String = "--"
    End Class
End Class
End Namespace
