Namespace Relatorios.Alunos
''' <summary>
''' The class timetable of EB216: the common timetable subreport, with the Saturday column when a
''' row has a lesson on Saturday.
''' </summary>
Public Class SubEB216_Horario
    Inherits SubHorario

    Public Class DadosHorario
        Inherits SubHorario.DiaHorario
    End Class

    Public Overloads Sub SetToReport(horario As List(Of DadosHorario))
        Dim comSabado = horario.Any(Function(x) Not String.IsNullOrWhiteSpace(x.Disciplina_Sabado))
        SetToReport(If(comSabado, Tipo.ComSabado, Tipo.SemSabado), horario.Cast(Of DiaHorario).ToList())
    End Sub
End Class
End Namespace
