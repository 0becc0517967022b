' Holds the inputs and row data for report EB185: two text filters, a display flag, and two lists
' of nested row objects. Both lists start empty, so callers can add rows without checking for
' Nothing.
Option Strict On
Imports Telerik.Reporting
Imports MilaLia.Core.DB
Imports MilaLia.Reporting.Data
Imports MilaLia.Core

Namespace Relatorios.Alunos.EB185


    Public Class Formula

        Public Property Turma As String
        Public Property Aluno As String

        Public Property MostraFaltasRepor As Boolean

        ''' <summary>
        ''' Defaults to "EB185", and a caller may overwrite it.
        ''' </summary>
        Public Property IDRelatorio As String = "EB185"
        Public Property DTMedidas As New List(Of MedidasCorretivasRecuperacao)
        Public Property DTPorJustificar As New List(Of FaltasSumariosParaRecuperar)

        Public Class FaltasSumariosParaRecuperar

            ''' <summary>
            ''' Every row field, including dates and counts, is stored as text, so nothing is parsed
            ''' or validated here.
            ''' </summary>
            Public Property DataFalta As String
            Public Property NumTempos As String
            Public Property Modulo As String
            Public Property Disciplina As String
        End Class

        Public Class MedidasCorretivasRecuperacao

            Public Property DataMedida As String
            Public Property NumTempo As String
            Public Property DatasFaltas As String
            Public Property Disciplina As String
            Public Property Modulos As String
            Public Property Avaliacao As String
            Public Property Tipo As String
            Public Property CampoExtra1 As String

        End Class


    End Class

End Namespace
