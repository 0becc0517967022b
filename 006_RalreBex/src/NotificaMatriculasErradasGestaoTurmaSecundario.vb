' Checks once whether 2020 enrolments have matching qualification-grade rows with an empty
' Nota10Ano or Nota11Ano, and emails the process numbers found. Two queries cover two FK_Ano
' values. Each joins enrolment lines through turno, curricular offer and turma to the curricular
' matrix, and then to qualification tables in the Ident database. Their results are merged into
' one list. A d_log row under a fixed marker is written at the end whether or not anything was
' found, so later runs exit at the first check.
Imports System.Data.SqlClient
Imports MilaLia.Core.Shared
Imports MilaLia.Core
Imports MilaLia.Core.Extensions.Data

Public Class NotificaMatriculasErradasGestaoTurmaSecundario

    Public Sub Run()
        ' Marker stored in d_log.tipo; a row with it means this check has already run.
        Dim tipoEmail As String = "2d2e0496-32ce-4a87-8030-ba38dc6d32e2"


        Dim dtLogCheck = sql.Q(BdItem.Basico, "select * from d_log where tipo = '" & tipoEmail & "'", SQL.EmptyParam)

        If (dtLogCheck.Rows.Count > 0) Then
            Exit Sub
        End If

        ' First set: FK_Ano 15, discipline types 1 to 5, disciplines 12 and 1006 excluded, rows
        ' whose Nota10Ano is null or empty. The Ident tables are reached by prefixing the database
        ' name from GetBdName, and the vbTab pieces only add whitespace to the SQL.
        Dim dtCheck = sql.Q(BdItem.Basico, "select i.numeroprocesso, m.FK_Aluno, pk_linhamatricula, mz.fk_disciplina, mz.FK_GrupoOpcaoDisciplinar, c.Fk_TipoDisciplina from m_matricula m join m_linhamatricula on PK_Matricula = FK_Matricula join M_OfertaTurno on FK_OfertaTurno = PK_OfertaTurno join M_OfertaCurricular oc on fk_ofertacurricular = pk_ofertacurricular join M_Turma on oc.fk_turma = pk_turma" & vbTab & " join c_matrizcurricular mz on FK_MatrizCurricular = PK_MatrizCurricular join C_CorrespondenciaTipoDisciplinasSecundario c on PK_MatrizCurricular = c.Fk_MatrizCurricular join " & sql.GetBdName(BdItem.Ident) & ".dbo.D_HabilitacoesSecundario h on m.FK_Aluno = h.FK_Aluno and h.Activo = 1 join " & sql.GetBdName(BdItem.Ident) & ".dbo.D_HabilitacoesSecundarioNotas hd on  " & vbTab & "h.PK_HabilitacoesSecundario = hd.FK_HabilitacoesSecundario and  " & vbTab & "hd.FK_Disciplina = mz.FK_Disciplina and  " & vbTab & "hd.FK_GrupoOpcaoDisciplinar = mz.FK_GrupoOpcaoDisciplinar and " & vbTab & "hd.FK_TipoDisciplina = c.Fk_TipoDisciplina join " & sql.GetBdName(BdItem.Ident) & ".dbo.I_IdentAluno I on m.fk_aluno = I.Pk_Identaluno where AnoLectivo = 2020 and FK_Ano = 15 and c.Fk_TipoDisciplina in (1, 2, 3, 4, 5) and mz.FK_Disciplina not in (12, 1006) and isnull(Nota10Ano, '') = ''", SQL.EmptyParam)

        ' Same joins as above but with FK_Ano 16, only types 1 and 3, and an empty Nota11Ano.
        Dim dtCheck2 = sql.Q(BdItem.Basico, "select i.numeroprocesso, m.FK_Aluno, pk_linhamatricula, mz.fk_disciplina, mz.FK_GrupoOpcaoDisciplinar, c.Fk_TipoDisciplina from m_matricula m join m_linhamatricula on PK_Matricula = FK_Matricula join M_OfertaTurno on FK_OfertaTurno = PK_OfertaTurno join M_OfertaCurricular oc on fk_ofertacurricular = pk_ofertacurricular join M_Turma on oc.fk_turma = pk_turma" & vbTab & " join c_matrizcurricular mz on FK_MatrizCurricular = PK_MatrizCurricular join C_CorrespondenciaTipoDisciplinasSecundario c on PK_MatrizCurricular = c.Fk_MatrizCurricular join " & sql.GetBdName(BdItem.Ident) & ".dbo.D_HabilitacoesSecundario h on m.FK_Aluno = h.FK_Aluno and h.Activo = 1 join " & sql.GetBdName(BdItem.Ident) & ".dbo.D_HabilitacoesSecundarioNotas hd on  " & vbTab & "h.PK_HabilitacoesSecundario = hd.FK_HabilitacoesSecundario and  " & vbTab & "hd.FK_Disciplina = mz.FK_Disciplina and  " & vbTab & "hd.FK_GrupoOpcaoDisciplinar = mz.FK_GrupoOpcaoDisciplinar and " & vbTab & "hd.FK_TipoDisciplina = c.Fk_TipoDisciplina join " & sql.GetBdName(BdItem.Ident) & ".dbo.I_IdentAluno I on m.fk_aluno = I.Pk_Identaluno where AnoLectivo = 2020 and FK_Ano = 16 and c.Fk_TipoDisciplina in (1, 3) and mz.FK_Disciplina not in (12, 1006) and isnull(Nota11Ano, '') = ''", SQL.EmptyParam)


        ' Either set alone is enough to send the email.
        If (dtCheck.Rows.Count > 0 OrElse dtCheck2.Rows.Count > 0) Then

            ' Distinct works per table, so a number present in both sets is listed twice: {101,
            ' 102} plus {102} gives "101, 102, 102".
            Dim alunos As List(Of Integer) = dtCheck.Distinct("numeroprocesso")
            alunos.AddRange(dtCheck2.Distinct("numeroprocesso"))

            Dim body As String = "Alunos com situação inválida nas matriculas de 2020/21: " & String.Join(", ", alunos)
            Email.Send("Validação de matriculas erradas gestão de turmas", body, Email.EMAILS.MisaRix)
        End If

        ' Runs even when no rows were found, so an empty result still marks the check as done.
        SQL.Q(BdItem.Basico, "insert into d_log (tipo) values ('" & tipoEmail & "')", SQL.EmptyParam)
    End Sub
End Class
