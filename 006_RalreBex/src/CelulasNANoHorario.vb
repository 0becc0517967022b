' Finds timetable rows in H_Horario that have a class but no discipline, no non-teaching activity
' and an empty GrupoApoio, on days after a fixed cutoff. Notify emails the list of affected
' classes and is gated by LogService, so it runs only when the task may run. SolveProblem takes
' one class id and neutralises its matching rows by negating their keys. The two methods share
' only the row filter and are not called from each other.
Imports InovarServices
Imports InovarServices.EnsinoBasico
Imports InovarDal
Imports MilaLia.Core
Imports MilaLia.Core.[Shared]
Imports MilaLia.Core.Extensions.Data
Imports MilaLia.Core.Extensions
Imports h = InovarDal.DALIDENT.Horario
Imports turma = InovarDal.DALENSINOBASICO.Turma

Public Class CelulasNANoHorario

    Private Const TaskID As String = "47557ce5-b39d-4404-aab5-e8b0e15e0212"

    Public Shared Sub Notify()
        Dim log = New LogService(TaskID, "")

        ' When LogService refuses the run, the method returns before SetLog. A run is recorded
        ' only after the check passes, whether or not any rows were found.
        If log.CanRunTask(TaskID) = False Then
            Return
        End If

        Dim dt = SQL.Q(BdItem.Ident, "select * " &
                                               "from H_Horario " &
                                               "where isnull(FK_Disciplina, 0) = 0 and isnull(FK_Turma,0) <> 0 and ISNULL(FK_ActividadeNaoLectiva,0) = 0 and GrupoApoio = '' and Dia > '20160901'", SQL.EmptyParam)

        If dt.Rows.Count > 0 Then
            ' Only distinct class ids are loaded, so a class with many bad cells is listed once.
            ' Each class is formatted as Fk_Ano-Designacao, so year 7 with designation "B" gives
            ' "7-B".
            Dim turmas = dt.Distinct("FK_Turma")
            Dim collTurmas = New DALENSINOBASICO.TurmaCollection().Where(turma.Columns.Pk_Turma, SubSonic.Comparison.[In], turmas).Load()
            Dim turmasStr = collTurmas.Select(Function(x) x.Fk_Ano & "-" & x.Designacao)
            Email.Send("Horarios com n/a's", String.Join(";", turmasStr.ToArray()), Email.EMAILS.MisaRix)
        End If

        log.SetLog(TaskID)
    End Sub

    Public Shared Sub SolveProblem(idTurma As Int32)
        Dim dt = SQL.Q(BdItem.Ident, "select * " &
                                               "from H_Horario " &
                                               "where isnull(FK_Disciplina, 0) = 0 and isnull(FK_Turma,0) = " & idTurma & " and ISNULL(FK_ActividadeNaoLectiva,0) = 0 and GrupoApoio = '' and Dia > '20160901'", SQL.EmptyParam)

        Dim queries As New List(Of String)
        For Each row As DataRow In dt.Rows
            ' Negating the keys takes the row out of this filter: fk_turma 12 becomes -12. Because
            ' the filter requires a null or 0 discipline, the discipline value written is always
            ' "-0", which stays 0.
            queries.Add("update h_horario set fk_turma = -" & row.Try(h.Columns.Fk_Turma, 0) & ", fk_disciplina = -" & row.Try(h.Columns.Fk_Disciplina, 0) & ", modifiedby = 'TASK_CelulasNANoHorario', modifiedon = GETDATE() " &
                        " where pk_horario = " & row.Try(h.Columns.Pk_Horario, 0))
        Next

        ' All updates go to the database as one batch joined by "; ".
        SQL.X(BdItem.Ident, String.Join("; ", queries), SQL.EmptyParam)
    End Sub
End Class
