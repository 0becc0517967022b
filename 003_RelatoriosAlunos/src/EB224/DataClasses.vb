' Plain data holders with no behaviour: Construtor carries header text, Linha carries one row's
' identifiers and names plus Dia entries, and Dia describes one day.
Imports MilaLia
Imports System.Data.SqlClient

Namespace Relatorios.Alunos.EB224
    Public Class Construtor

        Public Property Turma As String
        Public Property Curso As String
        Public Property DiretorTurma As String
        Public Property AnoLetivo As String
        Public Property SemanaDe As String
        Public Property SemanaAte As String

    End Class

    Public Class Linha

        Public Property NumeroAluno As Integer
        Public Property IdAluno As Integer
        Public Property NomeAluno As String

        Public Property IdInstrumento As Integer
        Public Property NomeInstrumento As String

        Public Property Grau As String

        Public Property IdProfessorInstrumento As Integer
        Public Property NomeProfessorInstrumento As String

        Public Property Dia As Dia

        ''' <summary>
        ''' Dias starts as an empty list, so entries can be added without a null check; the separate
        ''' Dia property starts as Nothing and is not tied to it.
        ''' </summary>
        Public Property Dias As New List(Of Dia)

    End Class

    Public Class Dia

#Region "Properties"
        ''' <summary>
        ''' Only DayOfWeek is typed; day, date and time stay as text, so nothing here parses or
        ''' validates them.
        ''' </summary>
        Public Property DayOfWeek As DayOfWeek

        Public Property Dia As String

        Public Property Data As String

        Public Property Hora As String

#End Region

    End Class


End Namespace
