' Holds the data for a class timetable report: rows that each give an hour label and a subject for
' every weekday from Monday to Saturday, plus a list pairing subjects with teachers.
Namespace Relatorios.Alunos.EB067_HLT_PR

''' <summary>
''' The class timetable that EB067_HLT and Subreport_EB067 print: its rows (Horario) and the
''' teacher of each subject (ProfessoresDisciplinas).
''' </summary>
Public Class Formula
    Public Enum TipoRelatorio
        semHoraSemSabado
        SemHorasComSabado
        ComHorassemSabado
        comHoraComSabado
    End Enum

    ''' <summary>
    ''' Both lists start empty, not Nothing, and the report binds its tables to them by name through
    ''' string expressions.
    ''' </summary>
    Public Property Horario As New List(Of DiaHorario)
    Public Property ProfessoresDisciplinas As New List(Of ProfessorDisciplina)
    Public Property ComFinanciamento As Boolean

    ''' <summary>
    ''' The report's cells name these properties in strings such as Disciplina_2feira, so renaming
    ''' one breaks its binding.
    ''' </summary>
    Public Class DiaHorario
        Public Property Horas As String
        Public Property Disciplina_2feira As String
        Public Property Disciplina_3feira As String
        Public Property Disciplina_4feira As String
        Public Property Disciplina_5feira As String
        Public Property Disciplina_6feira As String
        Public Property Disciplina_sabado As String
    End Class

    Public Class ProfessorDisciplina
        Public Property Disciplina As String
        Public Property Professor As String
    End Class
End Class

End Namespace
