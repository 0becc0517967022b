' Holds one student's data as plain strings and flags: personal details, course, school, the
' averages, and a list of per-subject grade rows. Four read-only flags decide whether each average
' string holds a real value. Each flag returns False for Nothing, an empty string, "0", "--
' Valores" or "-- Pontos", and True for anything else.
Namespace Relatorios.Alunos.RelatorioSEC001_SEC001_CC
Public Class Formula

    Public Property ComColunaComponente As Boolean
    Public Property Tecnologico As Boolean
    Public Property Estrangeiro As Boolean
    Public Property AnoConclusao As String
    Public Property CargoServicosAdmin As String
    Public Property ChefeSAe As String
    Public Property Ciclo As String
    Public Property Concelho As String
    Public Property Freguesia As String
    Public Property ConcelhoEscola As String
    Public Property Concluiu_Frequenta As String
    Public Property MediaFinalCurso As String
    Public Property MediaFinalCursoSemEF As String
    Public Property MediaFinalAcessoSuperiorCursoSemEF As String
    Public Property MediaFinalAcessoSuperior As String
    ''' <summary>
    ''' The Nothing check comes first because the comparisons below run on a non-null string. VB
    ''' "Or" evaluates every comparison without short-circuiting. For example, "15,3 Valores" gives
    ''' True, while "-- Pontos" gives False.
    ''' </summary>
    Public ReadOnly Property ApresentaMFinalCursoSemEF As Boolean
        Get
            If IsNothing(MediaFinalCursoSemEF) Then Return False
            Return Not (MediaFinalCursoSemEF = "" Or MediaFinalCursoSemEF = "0" Or MediaFinalCursoSemEF = "-- Valores" Or MediaFinalCursoSemEF = "-- Pontos")
        End Get
    End Property
    ''' <summary>
    ''' Uses the same rejection rules, applied to MediaFinalAcessoSuperiorCursoSemEF.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoSuperiorCursoSemEF As Boolean
        Get
            If IsNothing(MediaFinalAcessoSuperiorCursoSemEF) Then Return False
            Return Not (MediaFinalAcessoSuperiorCursoSemEF = "" Or MediaFinalAcessoSuperiorCursoSemEF = "0" Or MediaFinalAcessoSuperiorCursoSemEF = "-- Valores" Or MediaFinalAcessoSuperiorCursoSemEF = "-- Pontos")
        End Get

    End Property
    ''' <summary>
    ''' Despite its name, this tests MediaFinalCurso, the course average that includes EF.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoCurso As Boolean
        Get
            If IsNothing(MediaFinalCurso) Then Return False
            Return Not (MediaFinalCurso = "" Or MediaFinalCurso = "0" Or MediaFinalCurso = "-- Valores" Or MediaFinalCurso = "-- Pontos")
        End Get

    End Property
    ''' <summary>
    ''' Tests MediaFinalAcessoSuperior with the same rules as the other flags.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoES As Boolean
        Get
            If IsNothing(MediaFinalAcessoSuperior) Then Return False
            Return Not (MediaFinalAcessoSuperior = "" Or MediaFinalAcessoSuperior = "0" Or MediaFinalAcessoSuperior = "-- Valores" Or MediaFinalAcessoSuperior = "-- Pontos")
        End Get

    End Property

    Public Property Naturalidade As String
    Public Property NomeAluno As String
    Public Property NomeCurso As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property NomePat As String
    Public Property NotaPat As String
    Public Property DescricaoPat As String
    Public Property NomeEscola As String
    Public Property DataDiploma As String
    Public Property DataNascimento As String
    Public Property NProcesso As String

    ''' <summary>
    ''' Starts as an empty list, so callers can add rows without creating it first.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)

    ''' <summary>
    ''' One grade row per subject. Grades stay strings, so they are kept exactly as supplied, with
    ''' no numeric parsing.
    ''' </summary>
    Public Class Dados
        Public Property Disciplina As String
        Public Property Nota10Ano As String
        Public Property Nota11Ano As String
        Public Property Nota12Ano As String
        Public Property NotaExame As String
        Public Property NotaFinal As String
        Public Property Componente As String
    End Class

    Public Property TextoMediaFinal As String
    Public Property TextoMediaFinalEnsinoSuperior As String
End Class

End Namespace
