' Holds the values for a student record as plain strings and flags, with one nested Dados row per
' subject collected in ListaDados. The four Apresenta properties each decide whether one stored
' final average counts as present. MediaFinal reads those flags in a fixed order and returns the
' first average that is present, or an empty string if none is. No state is computed in advance,
' so the flags and MediaFinal always reflect the property values at the moment they are read.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos.S01a
Public Class Formula

    ''' <summary>
    ''' One row per subject, holding its yearly, exam and final grades and a component label as
    ''' text; rows are kept in ListaDados.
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
    Public ReadOnly Property ApresentaMFinalCursoSemEF As Boolean
        Get
            ' An average that was never set counts as absent.
            If IsNothing(MediaFinalCursoSemEF) Then
                Return False
            End If


            ' The values "", "0", "-- Valores" and "-- Pontos" also count as absent, so for
            ' example "14 Valores" gives True while "-- Pontos" gives False.
            Return Not (MediaFinalCursoSemEF = "" Or MediaFinalCursoSemEF = "0" Or MediaFinalCursoSemEF = "-- Valores" Or MediaFinalCursoSemEF = "-- Pontos")
        End Get
    End Property

    ''' <summary>
    ''' Uses the same absence rule as ApresentaMFinalCursoSemEF, applied to
    ''' MediaFinalAcessoSuperiorCursoSemEF.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoSuperiorCursoSemEF As Boolean
        Get
            If IsNothing(MediaFinalAcessoSuperiorCursoSemEF) Then
                Return False
            End If

            Return Not (MediaFinalAcessoSuperiorCursoSemEF = "" Or MediaFinalAcessoSuperiorCursoSemEF = "0" Or MediaFinalAcessoSuperiorCursoSemEF = "-- Valores" Or MediaFinalAcessoSuperiorCursoSemEF = "-- Pontos")
        End Get
    End Property

    ''' <summary>
    ''' Uses the same absence rule, applied to MediaFinalCurso.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoCurso As Boolean
        Get
            If IsNothing(MediaFinalCurso) Then
                Return False
            End If

            Return Not (MediaFinalCurso = "" Or MediaFinalCurso = "0" Or MediaFinalCurso = "-- Valores" Or MediaFinalCurso = "-- Pontos")
        End Get
    End Property

    ''' <summary>
    ''' Uses the same absence rule, applied to MediaFinalAcessoSuperior.
    ''' </summary>
    Public ReadOnly Property ApresentaMFInalAcessoES As Boolean
        Get
            If IsNothing(MediaFinalAcessoSuperior) Then
                Return False
            End If

            Return Not (MediaFinalAcessoSuperior = "" Or MediaFinalAcessoSuperior = "0" Or MediaFinalAcessoSuperior = "-- Valores" Or MediaFinalAcessoSuperior = "-- Pontos")
        End Get
    End Property

    ''' <summary>
    ''' Checks the averages in priority order and returns the first present one. For example, if
    ''' MediaFinalCursoSemEF is "0" and MediaFinalAcessoSuperiorCursoSemEF is "15 Valores", the
    ''' result is "15 Valores".
    ''' </summary>
    Public ReadOnly Property MediaFinal As String
        Get
            If ApresentaMFinalCursoSemEF Then
                Return MediaFinalCursoSemEF
            ElseIf ApresentaMFInalAcessoSuperiorCursoSemEF Then
                Return MediaFinalAcessoSuperiorCursoSemEF
            ElseIf ApresentaMFInalAcessoCurso Then
                Return MediaFinalCurso
            ElseIf ApresentaMFInalAcessoES Then
                Return MediaFinalAcessoSuperior
            End If

            Return ""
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
    ''' Starts as an empty list, so rows can be added without creating the list first.
    ''' </summary>
    Public Property ListaDados As New List(Of Dados)
    Public Property DocumentoAluno As String
    Public Property DecretoLei As String
    Public Property LivroTermosNum As String
    Public Property LivroTermosFolha As String

End Class
End Namespace
