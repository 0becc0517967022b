' Runs the scheduled recalculation and archiving tasks end to end. Each test builds a fresh Bd
' database from DDL and insert statements, hands every connection to a task through
' SetupDataConnections, calls Run, and then reads back what the task stored. Computed results are
' checked as JSON text saved in Ficheiros under an id of the form name#year, which the Json helper
' reads. Log archiving is checked through row counts in D_Log and in the archive Log table. Oferta
' builds the shared lesson fixture, which the planned-lesson, planning and missing-summary tests
' extend with their own statements.
Imports MilaLia.Core.Extensions.Data

Public Class RecalculoTests
    ''' <summary>
    ''' Schema and seed statements shared by several tests. Most fixtures use the Escola row and the
    ''' 2024 school year, whose first period runs from 2024-09-10 to 2024-12-15.
    ''' </summary>
    Private Const Ficheiros = "create table Ficheiros (id text primary key, Conteudo text, CreatedOn datetime)"
    Private Const AnoLectivo = "create table D_AnoLectivo (PK_AnoLectivo integer primary key, Ano int, Activo int, P1DataInicio datetime, P1DataFim datetime, P2DataInicio datetime, P2DataFim datetime, P3DataInicio datetime, P3DataFim datetime)"
    Private Const Matricula = "create table M_Matricula (PK_Matricula integer primary key, FK_Aluno int, FK_Turma int, FK_Nivel int)"
    Private Const Escola = "insert into D_Escola (PK_Escola, Nome, Nif, FK_Dre, UsaSemestres, AnoInicialSemestres) values (1, 'Escola', '500100200', 6, 0, 0)"
    Private Const Ano2024 = "insert into D_AnoLectivo values (1, 2024, 1, '2024-09-10', '2024-12-15', '2025-01-05', '2025-03-30', '2025-04-10', '2025-06-20')"

    ''' <summary>
    ''' Reads the stored JSON for one Ficheiros id. The ids are fixed test strings concatenated into
    ''' the SQL text.
    ''' </summary>
    Private Shared Function Json(bd As Bd, id As String) As String
        Return bd.Q("select Conteudo from Ficheiros where id = '" & id & "'").FirstCell("")
    End Function

    <Fact>
    Public Sub RecalcularGraficos_GuardaOArmazemDoAnoActivo()
        ' The Turma and Escola table definitions come from the other test classes. Tables are
        ' created by the constructor and rows are inserted afterwards with X.
        Dim bd As New Bd(Ficheiros, AnoLectivo, Matricula, HorariosTests.Turma, NotificacoesTests.Escola)
        ' Class A belongs to 2024 and has two enrolments, while class B belongs to 2023. The
        ' active year's warehouse must therefore list A with 2 pupils and have no B.
        bd.X(Escola, Ano2024, "insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao) values (1, 2024, 7, 'A')",
             "insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao) values (2, 2023, 5, 'B')",
             "insert into M_Matricula values (1, 10, 1, 7)", "insert into M_Matricula values (2, 11, 1, 7)")
        Dim tarefa As New RalreBex.RecalcularGraficos()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Dim wh = Json(bd, "DataWareHouse#2024")
        Assert.Contains("""Designacao"":""A"",""Alunos"":2", wh)
        Assert.Contains("""IsAcores"":true", wh)
        Assert.DoesNotContain("""B""", wh)
    End Sub

    <Fact>
    Public Sub RecarregaDataWareHouse_RefazOsAnosGuardados()
        ' No D_AnoLectivo table is created here. The years present are those in the Ficheiros ids
        ' saved before the run.
        Dim bd As New Bd(Ficheiros, Matricula, HorariosTests.Turma, NotificacoesTests.Escola)
        ' Three files are saved before the run. Afterwards the 2023 warehouse is rebuilt with
        ' class C, the 2023 professional statistics entry is gone, and the 2022 entry is left.
        bd.X(Escola, "insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao) values (1, 2023, 9, 'C')",
             "insert into Ficheiros (id, Conteudo) values ('DataWareHouse#2023', '{}')",
             "insert into Ficheiros (id, Conteudo) values ('EstatisticaProfissional#2023', '{}')",
             "insert into Ficheiros (id, Conteudo) values ('EstatisticaProfissional#2022', '{}')")
        Dim tarefa As New RalreBex.RecarregaDataWareHouse()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Assert.Contains("""Designacao"":""C""", Json(bd, "DataWareHouse#2023"))
        Assert.Equal({"DataWareHouse#2023", "EstatisticaProfissional#2022"}, bd.Q("select id from Ficheiros order by id").Distinct(Of String)("id"))
        ' The log descriptions are joined so that one string check covers every row. The task must
        ' log its end and must never write the connection string.
        Dim log = String.Join("|", bd.Q("select Descricao from D_Log").Distinct(Of String)("Descricao"))
        Assert.Contains("Termina tarefa", log)
        Assert.DoesNotContain(bd.Ligacao, log)
    End Sub

    <Fact>
    Public Sub SendOldLogs_SemLogsAntigosNaoMoveNada()
        ' There is no DDL and no archive Log table. Only the 3-day-old row exists, and the count
        ' proves it stays in D_Log.
        Dim bd As New Bd()
        bd.X("insert into D_Log (Tipo, CreatedOn) values ('recente', datetime('now', '-3 days'))")
        Dim tarefa As New RalreBex.SendOldLogsToArchiveDataBase()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Assert.Equal(1, bd.Q("select count(*) from D_Log").FirstCell(0))
    End Sub

    ''' <summary>
    ''' 60 logs of 2020 move, in blocks of 50, to the archive Log with the moving date and an empty last column; then,
    ''' with D_Log empty, the fallback date (today) ends the loop.
    ''' </summary>
    <Fact>
    Public Sub SendOldLogs_MoveOsLogsAntigosParaOArquivo()
        ' The archive table repeats D_Log's columns and adds ArquivadoEm and Observacoes, which
        ' are checked after the move.
        Dim bd As New Bd("create table Log (PK_Log integer primary key, IP text, Tipo text, Descricao text, Ficheiro blob, NomeFicheiro text, CreatedOn datetime, CreatedBy text, ArquivadoEm datetime, Observacoes text)")
        ' 60 rows is more than one block of 50, so the 10 remaining rows need a second pass.
        For i = 1 To 60
            bd.X("insert into D_Log (Tipo, CreatedOn, CreatedBy) values ('antigo" & i & "', '2020-01-01 10:00:00', 'ana')")
        Next
        Dim tarefa As New RalreBex.SendOldLogsToArchiveDataBase()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Assert.Equal(0, bd.Q("select count(*) from D_Log").FirstCell(-1))
        ' The query returns one row of three values: 60 moved rows, 60 distinct Tipo values (so no
        ' row was copied twice), and the original author. All of them keep the original date, have
        ' an archive date set, and have an empty Observacoes.
        Assert.Equal("60 60 ana", String.Join(" ", bd.Q("select count(*), count(distinct Tipo), max(CreatedBy) from Log where CreatedOn = '2020-01-01 10:00:00' and ArquivadoEm is not null and Observacoes = ''").Rows(0).ItemArray))
    End Sub

    ''' <summary>A recent log written first, then 60 old ones and an undated "already sent" marker: only the old ones move.</summary>
    <Fact>
    Public Sub SendOldLogs_MoveSoOsAntigosQualquerQueSejaAOrdem()
        Dim bd As New Bd("create table Log (PK_Log integer primary key, IP text, Tipo text, Descricao text, Ficheiro blob, NomeFicheiro text, CreatedOn datetime, CreatedBy text, ArquivadoEm datetime, Observacoes text)")
        ' This row is inserted before the old ones, so it gets the lowest key. Only its date keeps
        ' it from moving.
        bd.X("insert into D_Log (Tipo, CreatedOn) values ('recente', datetime('now', '-3 days'))")
        For i = 1 To 60
            bd.X("insert into D_Log (Tipo, CreatedOn) values ('antigo" & i & "', '2020-01-01 10:00:00')")
        Next
        ' This row has no CreatedOn, so its date is null, and it must stay in D_Log.
        bd.X("insert into D_Log (Tipo) values ('marca')")
        Dim tarefa As New RalreBex.SendOldLogsToArchiveDataBase()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        ' Distinct over the ordered rows gives the two rows left, in order: the marker and the
        ' recent log.
        Assert.Equal({"marca", "recente"}, bd.Q("select Tipo from D_Log order by Tipo").Distinct(Of String)("Tipo"))
        Assert.Equal(60, bd.Q("select count(*) from Log").FirstCell(0))
    End Sub

    ''' <summary>
    ''' Schema of the lesson fixture: classes, timetable, summaries with the teachers present,
    ''' offers with planned counts per period, teachers' absences, and the planning table a task
    ''' writes.
    ''' </summary>
    Private Shared ReadOnly Aulas As String() = {Ficheiros, AnoLectivo, HorariosTests.Horario, HorariosTests.Turma, NotificacoesTests.Escola,
        "create table P_Professor (PK_Professor integer primary key, Nome text)",
        "create table P_ProfessorSumario (PK_ProfessorSumario integer primary key, FK_Turma int, FK_Disciplina int, FK_OfertaTurno int, FK_MatrizModuloVocacional int, DataSumario datetime, HoraInicio text, HoraTermo text, FK_ProfessorQueFoiSubstituido int default 0, FK_DisciplinaQueFoiSubstituida int default 0, FK_OfertaTurnoDiscSubstituida int default 0)",
        "create table M_OfertaCurricular (PK_OfertaCurricular integer primary key, FK_Turma int, FK_MatrizCurricular int)",
        "create table M_OfertaTurno (PK_OfertaTurno integer primary key, FK_OfertaCurricular int, Numero int, Previstas1P int, Previstas2P int, Previstas3P int)",
        "create table M_OfertaProfessor (PK_OfertaProfessor integer primary key, FK_OfertaTurno int, FK_Professor int)",
        "create table P_ProfessorPresenteSumario (PK_ProfessorPresenteSumario integer primary key, FK_ProfessorSumario int, FK_Professor int)",
        "create table P_ProfessorFalta (PK_ProfessorFalta integer primary key, FK_Professor int, Aplicacao text, Dia datetime)",
        "create table P_PlanificacaoTracking (PK_PlanificacaoTracking integer primary key, AnoLectivo int, FK_Turma int, FK_OfertaTurno int, Previstas int, Dadas int, CreatedOn datetime)",
        "create table C_MatrizCurricular (PK_MatrizCurricular integer primary key, FK_Curso int, FK_Disciplina int)"}

    ''' <summary>
    ''' Class 1 of 2024 with one offer of 10 + 6 + 4 planned lessons for teacher 7, who wrote 5 summaries in the 1st
    ''' period and 1 outside it, and has 3 justified absences between 1 September 2024 and 31 August 2025 at midnight.
    ''' </summary>
    Private Shared Function Oferta(ParamArray mais As String()) As Bd
        Dim bd As New Bd(Aulas)
        ' Of the five absences, those at 2024-09-01, 2024-11-04 and 2025-08-31 midnight lie in the
        ' range. The ones at 2025-08-31 10:00 and 2024-08-31 lie outside it, so both ends are
        ' exercised.
        bd.X(Escola, Ano2024, "insert into P_Professor values (7, 'Ana')", "insert into P_Professor values (8, 'Rui')",
             "insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao, FK_ProfessorDirectorTurma, Previstas1P, Previstas2P, Previstas3P) values (1, 2024, 7, 'A', 8, 0, 0, 0)",
             "insert into C_MatrizCurricular values (3, 0, 12)", "insert into M_OfertaCurricular values (1, 1, 3)",
             "insert into M_OfertaTurno values (1, 1, 1, 10, 6, 4)", "insert into M_OfertaProfessor values (1, 1, 7)",
             "insert into P_ProfessorFalta values (1, 7, 'GalmelioAlunos', '2024-09-01 00:00:00')", "insert into P_ProfessorFalta values (2, 7, 'GalmelioAlunos', '2024-11-04 00:00:00')",
             "insert into P_ProfessorFalta values (3, 7, 'GalmelioAlunos', '2025-08-31 00:00:00')", "insert into P_ProfessorFalta values (4, 7, 'GalmelioAlunos', '2025-08-31 10:00:00')",
             "insert into P_ProfessorFalta values (5, 7, 'GalmelioAlunos', '2024-08-31 00:00:00')")
        ' Summaries 1 to 5 fall on 2024-10-01 to 2024-10-05, inside the first period. Summary 6 is
        ' on 2024-12-20, after that period ends on 2024-12-15. Teacher 7 is present at each one.
        For i = 1 To 6
            bd.X("insert into P_ProfessorSumario (PK_ProfessorSumario, FK_Turma, FK_Disciplina, FK_OfertaTurno, DataSumario, HoraInicio) values (" & i & ", 1, 12, 1, '" & If(i = 6, "2024-12-20", "2024-10-0" & i) & "', '08:30')",
                 "insert into P_ProfessorPresenteSumario values (" & i & ", " & i & ", 7)")
        Next
        ' The extra statements run last, so a test can update or add rows to the finished fixture.
        bd.X(mais)
        Return bd
    End Function

    <Fact>
    Public Sub RecalcularCumprimentoDasPrevistas_GuardaAPercentagemDaEscolaEDosProfessores()
        Dim bd = Oferta()
        Dim tarefa As New RalreBex.RecalcularCumprimentoDasPrevistas()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        ' Teacher 7's offer plans 20 lessons (10 + 6 + 4). The expected 25 for both the school and
        ' the teacher equals 5 of those 20.
        Dim escola = Json(bd, "CumprimentoDePrevistas#2024")
        Assert.Contains("""percentagemRedLine"":15", escola)
        Assert.Contains("""dataSource"":{""%"":25}", escola)
        Assert.Contains("""7"":{", Json(bd, "CumprimentoDePrevistasProfessor#2024"))
        Assert.Contains("""dSource"":{""%"":25}", Json(bd, "CumprimentoDePrevistasProfessor#2024"))
    End Sub

    ''' <summary>Class 2, directed by teacher 8, plans 5 lessons in the 1st period for the class itself; its one summary there is of offer 9.</summary>
    <Fact>
    Public Sub RecalcularCumprimentoDasPrevistas_AsPrevistasDaTurmaContamOsSumariosDaTurma()
        ' Class 2 adds 5 planned lessons and one summary with teacher 8 present. The school figure
        ' 24 equals 6 of 25, and teacher 8's figure 20 equals 1 of 5.
        Dim bd = Oferta("insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao, FK_ProfessorDirectorTurma, Previstas1P, Previstas2P, Previstas3P) values (2, 2024, 8, 'B', 8, 5, 0, 0)",
                        "insert into P_ProfessorSumario (PK_ProfessorSumario, FK_Turma, FK_Disciplina, FK_OfertaTurno, DataSumario, HoraInicio) values (7, 2, 13, 9, '2024-10-07', '08:30')",
                        "insert into P_ProfessorPresenteSumario values (7, 7, 8)")
        Dim tarefa As New RalreBex.RecalcularCumprimentoDasPrevistas()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Assert.Contains("""dataSource"":{""%"":24}", Json(bd, "CumprimentoDePrevistas#2024"))
        Assert.EndsWith("""dSource"":{""%"":20}}}", Json(bd, "CumprimentoDePrevistasProfessor#2024"))
    End Sub

    <Fact>
    Public Sub RecalcularCumprimentoDasPrevistas_EmSemestresContaTodasAsAulas()
        ' With semesters in use from 2020 on, the school figure 37.5 equals 6 summaries out of 16.
        Dim bd = Oferta("update D_Escola set UsaSemestres = 1, AnoInicialSemestres = 2020")
        Dim tarefa As New RalreBex.RecalcularCumprimentoDasPrevistas()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Assert.Contains("""dataSource"":{""%"":37.5}", Json(bd, "CumprimentoDePrevistas#2024"))
        ' Teacher 7 directs no class, so nothing is planned for him: his percentages are 0, not infinite.
        Assert.DoesNotContain("Infinity", Json(bd, "CumprimentoDePrevistasProfessor#2024"))
    End Sub

    <Fact>
    Public Sub RecalcularPlanificacao_ConstroiOAcompanhamentoDoAno()
        Dim bd = Oferta()
        Dim tarefa As New RalreBex.RecalcularPlanificacao()
        tarefa.SetupDataConnections(bd.Ligacoes())

        ' The task is run twice. Single below fails if the second run adds a row instead of
        ' leaving one.
        tarefa.Run()
        tarefa.Run()

        ' Previstas 20 is 10 + 6 + 4, and Dadas 6 counts all six summaries of the offer.
        Assert.Equal("2024 1 1 20 6", String.Join(" ", bd.Q("select AnoLectivo, FK_Turma, FK_OfertaTurno, Previstas, Dadas from P_PlanificacaoTracking").Rows.Cast(Of DataRow).Single().ItemArray))
    End Sub

    <Fact>
    Public Sub RecalcularSumarioEmFalta_ContaAsAulasSemSumarioPorProfessor()
        ' This is yesterday's date. The school year and the class are moved to the current year,
        ' and the first period is set to start ten days ago.
        Dim hoje = Now.AddDays(-1).ToString("yyyy-MM-dd")
        ' Teacher 7 has lessons at 08:30 and 09:30 with no summary. Teacher 8's 10:30 lesson has a
        ' summary for the same class, subject, day and hour, so only teacher 7 is expected, with
        ' 2.
        Dim bd = Oferta("update D_AnoLectivo set Ano = " & Now.Year & ", P1DataInicio = '" & Now.AddDays(-10).ToString("yyyy-MM-dd") & "'",
                        "update M_Turma set AnoLectivo = " & Now.Year,
                        "insert into H_Horario (PK_Horario, Dia, HoraInicio, FK_Professor, FK_Turma, FK_Disciplina) values (1, '" & hoje & "', '08:30', 7, 1, 12)",
                        "insert into H_Horario (PK_Horario, Dia, HoraInicio, FK_Professor, FK_Turma, FK_Disciplina) values (2, '" & hoje & "', '09:30', 7, 1, 12)",
                        "insert into H_Horario (PK_Horario, Dia, HoraInicio, FK_Professor, FK_Turma, FK_Disciplina) values (3, '" & hoje & "', '10:30', 8, 1, 12)",
                        "insert into P_ProfessorSumario (FK_Turma, FK_Disciplina, FK_OfertaTurno, DataSumario, HoraInicio) values (1, 12, 1, '" & hoje & "', '10:30')")

        ' There is no SetupDataConnections call here. The task runs on the connection strings that
        ' the Bd constructor set for every BdItem and every SubSonic provider.
        Call New RalreBex.RecalcularSumarioEmFalta().Run()

        Assert.Equal("[{""idProfessor"":7,""professor"":""Ana"",""numSumariosEmFalta"":2}]", Json(bd, "SumariosEmFalta#" & Now.Year))
    End Sub
End Class
