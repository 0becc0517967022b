' Holds the data for one subreport as plain properties with no logic of its own. It has a header
' section repeated for three groups named ano1, ano2 and ano3, and a list of Dados rows, one per
' Componente and Disciplina pair. Each Dados row carries the same set of columns for each of the
' three groups, so a row lines up with the header fields that share its prefix. Only IsSemDados,
' Dados_ and TemPAT_PAA have set starting values; every other member stays Nothing or False until
' the caller assigns it.
Imports System.Collections.Generic
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos.S22SubRpt
Public Class Formula
    ''' <summary>
    ''' Each instance is one row. All values are strings, so grades and absences keep whatever text
    ''' the caller supplies, and no numeric checks happen here.
    ''' </summary>
    Public Class Dados
        Public Property Componente() As String
        Public Property Disciplina() As String

        ''' <summary>
        ''' The Ano1 block has thirteen columns in this order: three period results, an annual one,
        ''' CIF, Faltas, then two exam phases with a classification, Livro and Folha each, and
        ''' finally CFD. Ano2 and Ano3 repeat the same thirteen columns in the same order.
        ''' </summary>
        Public Property Ano1_ClassifFreq_Periodo1() As String
        Public Property Ano1_ClassifFreq_Periodo2() As String
        Public Property Ano1_ClassifFreq_Periodo3() As String
        Public Property Ano1_ClassifFreq_PeriodoAnual() As String
        Public Property Ano1_CIF() As String
        Public Property Ano1_Faltas() As String
        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Classificacao() As String
        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Livro() As String
        Public Property Ano1_Exame_ProvaEquivFreq_1Fase_Folha() As String
        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Classificacao() As String
        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Livro() As String
        Public Property Ano1_Exame_ProvaEquivFreq_2Fase_Folha() As String
        Public Property Ano1_CFD() As String

        Public Property Ano2_ClassifFreq_Periodo1() As String
        Public Property Ano2_ClassifFreq_Periodo2() As String
        Public Property Ano2_ClassifFreq_Periodo3() As String
        Public Property Ano2_ClassifFreq_PeriodoAnual() As String
        Public Property Ano2_CIF() As String
        Public Property Ano2_Faltas() As String
        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Classificacao() As String
        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Livro() As String
        Public Property Ano2_Exame_ProvaEquivFreq_1Fase_Folha() As String
        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Classificacao() As String
        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Livro() As String
        Public Property Ano2_Exame_ProvaEquivFreq_2Fase_Folha() As String
        Public Property Ano2_CFD() As String

        Public Property Ano3_ClassifFreq_Periodo1() As String
        Public Property Ano3_ClassifFreq_Periodo2() As String
        Public Property Ano3_ClassifFreq_Periodo3() As String
        Public Property Ano3_ClassifFreq_PeriodoAnual() As String
        Public Property Ano3_CIF() As String
        Public Property Ano3_Faltas() As String
        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Classificacao() As String
        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Livro() As String
        Public Property Ano3_Exame_ProvaEquivFreq_1Fase_Folha() As String
        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Classificacao() As String
        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Livro() As String
        Public Property Ano3_Exame_ProvaEquivFreq_2Fase_Folha() As String
        Public Property Ano3_CFD() As String

    End Class

    ''' <summary>
    ''' Starts False and is not derived from Dados_, so the caller sets it separately from adding
    ''' rows.
    ''' </summary>
    Public Property IsSemDados() As Boolean = False

    ''' <summary>
    ''' The auto-property initializer creates the list empty along with the object, so callers can
    ''' Add rows without creating the list first.
    ''' </summary>
    Public Property Dados_() As New List(Of Dados)

    ''' <summary>
    ''' Starts True, unlike the auto-implemented Boolean properties below, which start False. The
    ''' property only reads and writes this field.
    ''' </summary>
    Private _temPAT_PAA As Boolean = True
    Public Property TemPAT_PAA() As Boolean
        Get
            Return _temPAT_PAA
        End Get
        Set(value As Boolean)
            _temPAT_PAA = value
        End Set
    End Property

    ''' <summary>
    ''' Each of the three groups has the same six header fields, and they are listed here by field
    ''' rather than by group.
    ''' </summary>
    Public Property ano1_Escola() As String
    Public Property ano2_Escola() As String
    Public Property ano3_Escola() As String

    Public Property ano1_Curso() As String
    Public Property ano2_Curso() As String
    Public Property ano3_Curso() As String

    Public Property ano1_Numero() As String
    Public Property ano2_Numero() As String
    Public Property ano3_Numero() As String

    Public Property ano1_Ano() As String
    Public Property ano2_Ano() As String
    Public Property ano3_Ano() As String

    Public Property ano1_Turma() As String
    Public Property ano2_Turma() As String
    Public Property ano3_Turma() As String

    Public Property ano1_AnoLetivo() As String
    Public Property ano2_AnoLetivo() As String
    Public Property ano3_AnoLetivo() As String

    ''' <summary>
    ''' Each group has its own PAT_PAA text and Boolean flag. These per-group flags start False and
    ''' are separate from the class-level TemPAT_PAA, and nothing in this class links them.
    ''' </summary>
    Public Property ano1_PAT_PAA() As String
    Public Property ano1_TemPAT_PAA() As Boolean

    Public Property ano1_SituacaoFinalAluno() As String
    Public Property ano1_ChefeServicoAdmin() As String

    Public Property ano2_PAT_PAA() As String
    Public Property ano2_TemPAT_PAA() As Boolean

    Public Property ano2_SituacaoFinalAluno() As String
    Public Property ano2_ChefeServicoAdmin() As String

    Public Property ano3_PAT_PAA() As String
    Public Property ano3_TemPAT_PAA() As Boolean

    Public Property ano3_SituacaoFinalAluno() As String
    Public Property ano3_ChefeServicoAdmin() As String

End Class
End Namespace
