' Holds the data for one timetable report: school and class header details, a header image, and a
' list of rows where each row pairs a time slot with the subject for each weekday from Monday to
' Saturday.
Imports System.Drawing

Namespace HorarioProfessor

    Public Class Formula

        ''' <summary>
        ''' Chooses between a layout with a Saturday column (0) and one without it (1).
        ''' </summary>
        Public Enum TipoRelatorio
            ComSabado = 0
            SemSabado = 1
        End Enum

        Public Property Ensino As String
        Public Property AnoLetivo As String
        Public Property AnoEscolar As String
        Public Property Turma As String
        Public Property Professor As String
        Public Property DiretorTurma As String
        ''' <summary>
        ''' Starts as an empty list, so callers can add rows without creating it first.
        ''' </summary>
        Public Property Horario As New List(Of DiaHorario)
        Public Property ComFinanciamento As Boolean
        Public Property ImgCabecalho As Image
        Public Property NomeEscola As String
        Public Property DataImpresso As String
        Public Property IDRelatorio As String
        Public Property MoradaEscola As String
        Public Property TelefoneEscola As String
        Public Property EmailEscola As String
        Public Property FaxEscola As String

        ''' <summary>
        ''' One row of the timetable, holding a time slot and one subject per weekday.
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

    End Class

End Namespace
