' Holds the data for one student record: observation text, three transition fields, and three
' lists of nested rows. The rows are per-year attendance and result rows, per-subject rows for a
' fourth year, and transfer entries. The constructor fills the transition fields with underscore
' masks and creates all three lists empty, so callers can append rows at once. Nothing here checks
' or computes values; every field is a string except one integer table number.
#Region "Imports"

Imports System.Collections.Generic
Imports Relatorios.Alunos.EB186

#End Region

Namespace Relatorios.Alunos.EB186_footer2

    Public Class Formula

#Region "Class properties"

        ''' <summary>
        ''' Observacoes gets no default and stays Nothing until set, unlike the three transition
        ''' fields, which start as underscore masks.
        ''' </summary>
        Public Sub New()
            Me.Transicao_para_2ciclo_j = "________________________________________________________________"
            Me.Transicao_para_2ciclo_data = "___/___/_____"
            Me.Transicao_para_2ciclo_k = "________________________________________________________________"

            ' Creating the lists here means a record with no rows exposes empty lists rather than
            ' Nothing, so callers can Add or loop without a null check.
            Me.AvaliacaoFrequencia1_2_3_AnosEscolaridade = New List(Of Formula.AvaliacaoFrequencia)()
            Me.ListaAValiacoesFrequencia4anoEscolaridade = New List(Of Formula.AValiacaoFrequencia4ano)()
            Me.TransferenciasEntreEstabelecimento = New List(Of Transferencia)()
        End Sub

        Public Property Observacoes() As String
        Public Property Transicao_para_2ciclo_j() As String
        Public Property Transicao_para_2ciclo_data() As String
        Public Property Transicao_para_2ciclo_k() As String

        Public Property AvaliacaoFrequencia1_2_3_AnosEscolaridade() As List(Of AvaliacaoFrequencia)
        ''' <summary>
        ''' The element type is AValiacaoFrequencia4ano, the one-row-per-entry class with Tabela,
        ''' not the wider AValiacaoFrequencia4anoEscolaridade class below.
        ''' </summary>
        Public Property ListaAValiacoesFrequencia4anoEscolaridade() As List(Of AValiacaoFrequencia4ano)
        Public Property TransferenciasEntreEstabelecimento() As List(Of Transferencia)

#End Region

        ''' <summary>
        ''' One row per school year. The constructor gives the date and year fields underscore masks
        ''' shaped like their values, such as two four-character groups split by a slash for
        ''' AnoLetivo. The teacher, counts, result and Diretor stay Nothing.
        ''' </summary>
        Public Class AvaliacaoFrequencia
            Public Sub New()
                Me.AnoLetivo = "____/____"
                Me.AnoEscolaridade = "___"
                Me.DataMatricula_RenovacaoMatricula = "___/___/_____"
                Me.Turma = "___/___"
                Me.Data = "___/___"
            End Sub

            Public Property AnoLetivo() As String
            Public Property AnoEscolaridade() As String
            Public Property DataMatricula_RenovacaoMatricula() As String
            Public Property Turma() As String

            Public Property ProfTitularTurma() As String
            ''' <summary>
            ''' Counts are kept as strings, so no numeric range or sum such as injustified faults
            ''' not exceeding the total is enforced here.
            ''' </summary>
            Public Property NumPresencas() As String
            Public Property Faltas_Total() As String
            Public Property Faltas_Injusti() As String
            Public Property ResultadoFinal() As String

            Public Property Data() As String
            Public Property Diretor() As String
        End Class

        ''' <summary>
        ''' Tabela defaults to 1 in the constructor, and nothing in this class reads it. The other
        ''' properties start as Nothing.
        ''' </summary>
        Public Class AValiacaoFrequencia4ano
            Public Sub New()
                Me.Tabela = 1
            End Sub

            Public Property Disciplina() As String
            Public Property Ano() As String
            Public Property Turma() As String
            Public Property Num() As String
            Public Property P1() As String
            Public Property P2() As String
            Public Property P3() As String
            Public Property CP() As String
            Public Property CF() As String
            Public Property NumPresencas() As String
            Public Property Faltas_total() As String
            Public Property Faltas_injust() As String
            Public Property ResultadoFinal() As String
            Public Property Data() As String
            Public Property ProfTitularTurma() As String
            Public Property Diretor() As String
            Public Property Tabela() As Integer
        End Class
        ''' <summary>
        ''' This class has no constructor, so every property starts as Nothing. It lays two school
        ''' years side by side as the same fields repeated under the Anoletivo1_ and Anoletivo2_
        ''' prefixes. The prefixes keep a single Disciplina shared by both years.
        ''' </summary>
        Public Class AValiacaoFrequencia4anoEscolaridade
            Public Property Disciplina() As String

            Public Property Anoletivo1_Ano() As String
            Public Property Anoletivo1_Turma() As String
            Public Property Anoletivo1_Num() As String
            Public Property Anoletivo1_1p() As String
            Public Property Anoletivo1_2p() As String
            Public Property Anoletivo1_3p() As String
            Public Property Anoletivo1_cp() As String
            Public Property Anoletivo1_cf() As String
            Public Property Anoletivo1_numPresencas() As String
            Public Property Anoletivo1_Faltas_total() As String
            Public Property Anoletivo1_Faltas_injust() As String
            Public Property Anoletivo1_ResultadoFinal() As String
            Public Property Anoletivo1_Data() As String
            Public Property Anoletivo1_ProfTitularTurma() As String
            Public Property Anoletivo1_Diretor() As String

            ''' <summary>
            ''' The second year repeats the first year's fields in the same order, so a value for
            ''' year two goes in the matching Anoletivo2_ property.
            ''' </summary>
            Public Property Anoletivo2_Ano() As String
            Public Property Anoletivo2_Turma() As String
            Public Property Anoletivo2_Num() As String
            Public Property Anoletivo2_1p() As String
            Public Property Anoletivo2_2p() As String
            Public Property Anoletivo2_3p() As String
            Public Property Anoletivo2_cp() As String
            Public Property Anoletivo2_cf() As String
            Public Property Anoletivo2_numPresencas() As String
            Public Property Anoletivo2_Faltas_total() As String
            Public Property Anoletivo2_Faltas_injust() As String
            Public Property Anoletivo2_ResultadoFinal() As String
            Public Property Anoletivo2_Data() As String
            Public Property Anoletivo2_ProfTitularTurma() As String
            Public Property Anoletivo2_Diretor() As String
        End Class

    End Class
End Namespace
