Imports MilaLia.Core.Extensions.Data

Public Class NotificacoesTests
    ''' <summary>
    ''' Only the columns the DL55 check reads are created.
    ''' </summary>
    Private Const Dl55 = "create table C_Curso (PK_Curso integer primary key, Nome text, Codigo_Interno int, CursoOficial int)"
    Private Const Dl55b = "create table C_MatrizCurricular (PK_MatrizCurricular integer primary key, FK_Curso int, FK_Disciplina int)"
    Private Const Dl55c = "create table C_CorrespondenciaTipoDisciplinasSecundario (PK_Correspondencia integer primary key, Fk_MatrizCurricular int, Fk_TipoDisciplina int)"
    Private Const Dl55d = "create table C_Disciplina (PK_Disciplina integer primary key, Sigla text, NomeExtenso text)"

    <Fact>
    Public Sub NotificaDL55_EnviaAsMatrizesComADisciplinaErrada()
        Dim bd As New Bd(Dl55, Dl55b, Dl55c, Dl55d)
        ' Matrix 10 is course 635 with discipline 202, and matrix 20 is course 637 with discipline
        ' 300. Both matrices are linked to Fk_TipoDisciplina 3.
        bd.X("insert into C_Curso values (1, 'Ciências e Tecnologias', 635, 1)",
             "insert into C_Curso values (2, 'Línguas e Humanidades', 637, 1)",
             "insert into C_MatrizCurricular values (10, 1, 202)", "insert into C_MatrizCurricular values (20, 2, 300)",
             "insert into C_Disciplina values (202, 'FIL', 'Filosofia')", "insert into C_Disciplina values (300, 'OUT', 'Outra')",
             "insert into C_CorrespondenciaTipoDisciplinasSecundario values (1, 10, 3)",
             "insert into C_CorrespondenciaTipoDisciplinasSecundario values (2, 20, 3)")

        Call New RalreBex.NotificaDL55().Run()

        Dim mail = Assert.Single(bd.Emails())
        ' The recipient is the address that Bd's config gives for Email.MisaRix.
        Assert.Contains("misarix@escola.test", mail)
        ' Matrix 20 is reported and matrix 10 is not, yet both have type 3, so the course and
        ' discipline pair is what decides.
        Assert.Contains("PK_MatrizCurricular: 20", mail)
        Assert.DoesNotContain("PK_MatrizCurricular: 10", mail)
    End Sub

    <Fact>
    Public Sub NotificaGMAILSMTP_PassadaADataLimiteNaoFazNada()
        ' The database holds only D_Log.
        Dim bd As New Bd()

        Call New RalreBex.NotificaGMAILSMTP().Run()

        ' Going by the test's name, the task's date limit is in the past, so a run sends nothing.
        Assert.Empty(bd.Emails())
        ' The run is also expected to leave no D_Log row at all.
        Assert.Equal(0, bd.Q("select count(*) from D_Log").FirstCell(0))
    End Sub

    ''' <summary>
    ''' These tables chain an enrolment, its line, turno and offer to the turma and matrix, and then
    ''' to the student's secondary grades and NumeroProcesso.
    ''' </summary>
    Private Shared ReadOnly Matriculas As String() = {
        "create table M_Matricula (PK_Matricula integer primary key, FK_Aluno int, FK_Turma int, FK_Nivel int)",
        "create table M_LinhaMatricula (PK_LinhaMatricula integer primary key, FK_Matricula int, FK_OfertaTurno int)",
        "create table M_OfertaTurno (PK_OfertaTurno integer primary key, FK_OfertaCurricular int, Numero int, Previstas1P int, Previstas2P int, Previstas3P int)",
        "create table M_OfertaCurricular (PK_OfertaCurricular integer primary key, FK_Turma int, FK_MatrizCurricular int)",
        "create table M_Turma (PK_Turma integer primary key, AnoLectivo int, FK_Ano int, Designacao text, FK_ProfessorDirectorTurma int, Previstas1P int, Previstas2P int, Previstas3P int, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table C_MatrizCurricular (PK_MatrizCurricular integer primary key, FK_Curso int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int, Categoria text, SubCategoria text, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table C_CorrespondenciaTipoDisciplinasSecundario (PK_Correspondencia integer primary key, Fk_MatrizCurricular int, Fk_TipoDisciplina int)",
        "create table D_HabilitacoesSecundario (PK_HabilitacoesSecundario integer primary key, FK_Aluno int, Activo int, Despacho int, MediaDeAcesso real)",
        "create table D_HabilitacoesSecundarioNotas (PK_HabilitacoesSecundarioNotas integer primary key, FK_HabilitacoesSecundario int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int, FK_TipoDisciplina int, NotaFinal text, Nota10Ano text, Nota11Ano text)",
        "create table I_IdentAluno (PK_IdentAluno integer primary key, NumeroProcesso int, Nome text)"}

    ''' <summary>
    ''' Process 555 has no 10th-year grade, 556 has one. The unqualified FK_MatrizCurricular of the ON clause of
    ''' C_MatrizCurricular is M_OfertaCurricular's (the correspondence table is joined later). The second run stops
    ''' at the "already sent" marker in D_Log.
    ''' </summary>
    <Fact>
    Public Sub NotificaMatriculasErradas_EnviaUmaVezOsAlunosSemNota()
        Dim bd As New Bd(Matriculas)
        ' Turma 1 has FK_Ano 15. Its offer 1 uses matrix 3, which is discipline 5 with no option
        ' group and is linked to tipo 1.
        bd.X("insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano) values (1, 2020, 15)", "insert into M_OfertaCurricular values (1, 1, 3)",
             "insert into M_OfertaTurno (PK_OfertaTurno, FK_OfertaCurricular) values (1, 1)", "insert into C_MatrizCurricular (PK_MatrizCurricular, FK_Disciplina, FK_GrupoOpcaoDisciplinar) values (3, 5, 0)",
             "insert into C_CorrespondenciaTipoDisciplinasSecundario values (1, 3, 1)")
        ' Each tuple holds the key reused in every row for that student, the student's
        ' NumeroProcesso and the SQL literal for Nota10Ano.
        For Each aluno In {(1, 555, "null"), (2, 556, "'14'")}
            ' Each student gets an enrolment at level 10 in turma 1, a line on turno 1, an active
            ' habilitacoes row and a grade row on discipline 5 with tipo 1.
            bd.X("insert into M_Matricula values (" & aluno.Item1 & ", " & aluno.Item1 & ", 1, 10)", "insert into M_LinhaMatricula values (" & aluno.Item1 & ", " & aluno.Item1 & ", 1)",
                 "insert into D_HabilitacoesSecundario values (" & aluno.Item1 & ", " & aluno.Item1 & ", 1, 1, 0)", "insert into I_IdentAluno values (" & aluno.Item1 & ", " & aluno.Item2 & ", 'Aluno')",
                 "insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, Nota10Ano) values (" & aluno.Item1 & ", 5, 0, 1, " & aluno.Item3 & ")")
        Next

        ' The task runs twice, and the assertion still expects a single e-mail.
        Call New RalreBex.NotificaMatriculasErradasGestaoTurmaSecundario().Run()
        Call New RalreBex.NotificaMatriculasErradasGestaoTurmaSecundario().Run()

        ' Appending vbCrLf makes the check require 555 to end its line. The mail would fail if
        ' 556, which has a 10th-year grade, followed 555 on the same line.
        Assert.Contains("matriculas de 2020/21: 555" & vbCrLf, Assert.Single(bd.Emails()) & vbCrLf)
    End Sub

    ''' <summary>Nine grades of 15 (sum 135) and discipline 1006 with 20: the old rule gives 15.5, the new one 15.3.</summary>
    <Fact>
    Public Sub NotificaMediasDiferentes_EnviaOsAlunosCujaMediaMuda()
        Dim bd As New Bd(Matriculas)
        bd.X("insert into D_HabilitacoesSecundario values (1, 501, 1, 1, 0)", "insert into I_IdentAluno values (501, 1111, 'Ana')")
        ' The nine grades of 15 are spread over tipos 1 to 6, with tipos 1 and 4 repeated.
        Dim tipos = {1, 1, 1, 2, 3, 4, 4, 5, 6}
        For i = 0 To tipos.Length - 1
            bd.X("insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, NotaFinal) values (1, " & (i + 100) & ", 0, " & tipos(i) & ", '15')")
        Next
        ' Discipline 1006 has tipo 7 and a grade of 20, the only grade above 15.
        bd.X("insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, NotaFinal) values (1, 1006, 0, 7, '20')")
        Dim tarefa As New RalreBex.NotificaMediasDiferentes()

        ' The old rule averages all ten grades: (135 + 20) / 10 = 15.5.
        Assert.Equal(15.5, tarefa.CalculaMediasCientificoOld(1))
        Assert.Equal(15.3, tarefa.CalculaMediasCientificoNew(1))
        ' Two runs are made and one e-mail is expected, so the notice is not repeated.
        tarefa.Run()
        tarefa.Run()

        ' Each line shows NumeroProcesso, then the old and the new average separated by ».
        Assert.Contains("1111: 15.5 » 15.3", Assert.Single(bd.Emails()))
    End Sub

    ''' <summary>Nine grades summing 139 (15.4) and discipline 1006 with 16: the weighted 15.3 would lower the average.</summary>
    <Fact>
    Public Sub NotificaMediasDiferentes_ANovaRegraNaoBaixaAMedia()
        Dim bd As New Bd(Matriculas)
        ' One 19 and eight 15s add up to 139.
        Dim notas = {19, 15, 15, 15, 15, 15, 15, 15, 15}
        For i = 0 To notas.Length - 1
            bd.X("insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, NotaFinal) values (1, " & (i + 100) & ", 0, " & {1, 1, 1, 2, 3, 4, 4, 5, 6}(i) & ", '" & notas(i) & "')")
        Next
        bd.X("insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, NotaFinal) values (1, 1006, 0, 7, '16')")

        ' Here 139 / 9 = 15.44, shown as 15.4. That is kept because the weighted 15.3 would be
        ' lower.
        Assert.Equal(15.4, New RalreBex.NotificaMediasDiferentes().CalculaMediasCientificoNew(1))
    End Sub

    <Fact>
    Public Sub NotificaMediasDiferentes_MenosDeNoveDisciplinasDaZero()
        Dim bd As New Bd(Matriculas)
        ' The student has one grade, so there are fewer than nine disciplines.
        bd.X("insert into D_HabilitacoesSecundario values (1, 501, 1, 1, 0)",
             "insert into D_HabilitacoesSecundarioNotas (FK_HabilitacoesSecundario, FK_Disciplina, FK_GrupoOpcaoDisciplinar, FK_TipoDisciplina, NotaFinal) values (1, 101, 0, 1, '18')")

        ' With fewer than nine disciplines, the old average is expected to be 0 rather than 18.
        Assert.Equal(0.0, New RalreBex.NotificaMediasDiferentes().CalculaMediasCientificoOld(1))
    End Sub

    Private Const TabelaCriterios = "create table AnosCriteriosAvaliacaoStructure (PK integer primary key)"
    ''' <summary>
    ''' Public so other tests can create the same D_Escola.
    ''' </summary>
    Public Const Escola = "create table D_Escola (PK_Escola integer primary key, Nome text, CodigoEscola text, Nif text, FK_Dre int, UsaSemestres int, AnoInicialSemestres int)"

    <Theory>
    <InlineData(24999, 0)>
    <InlineData(25000, 1)>
    Public Sub NotificarCriteriosDuplicados_EnviaAPartirDe25000(criterios As Integer, emails As Integer)
        Dim bd As New Bd(TabelaCriterios, Escola)
        bd.X("insert into D_Escola (PK_Escola, Nome) values (1, 'Escola')", "insert into AnosCriteriosAvaliacaoStructure values (1)")
        ' Each pass adds a copy of every key plus the current maximum, so the keys stay 1 to 2n.
        ' After 15 passes there are 32768 rows.
        For i = 1 To 15
            bd.X("insert into AnosCriteriosAvaliacaoStructure select PK + (select max(PK) from AnosCriteriosAvaliacaoStructure) from AnosCriteriosAvaliacaoStructure")
        Next
        ' The delete keeps exactly criterios rows: keys 1 to 24999 in one case and 1 to 25000 in
        ' the other.
        bd.X("delete from AnosCriteriosAvaliacaoStructure where PK > " & criterios)
        Dim tarefa As New RalreBex.NotificarCriteriosDuplicados()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()
        tarefa.Run()

        ' At most one e-mail is sent, even after two runs, and only when there are at least 25000
        ' rows.
        Assert.Equal(emails, bd.Emails().Count)
        ' In both cases exactly one log row of this Tipo is expected, so it is written even when
        ' no mail goes out.
        Assert.Equal(1, bd.Q("select count(*) from D_Log where Tipo = 'd643c382-e2e9-4638-8e94-5b5ecedfafeb'").FirstCell(0))
    End Sub

    <Theory>
    <InlineData(29, 0)>
    <InlineData(31, 1)>
    Public Sub NotificarCriteriosDuplicados_VoltaACorrerPassadosTrintaDias(diasDesdeAUltima As Integer, emails As Integer)
        Dim bd As New Bd(TabelaCriterios, Escola)
        ' This earlier log row of the same Tipo is dated diasDesdeAUltima days back.
        bd.X("insert into D_Escola (PK_Escola, Nome) values (1, 'Escola')", "insert into AnosCriteriosAvaliacaoStructure values (1)",
             "insert into D_Log (Tipo, CreatedOn) values ('d643c382-e2e9-4638-8e94-5b5ecedfafeb', '" & Now.AddDays(-diasDesdeAUltima).ToString("yyyy-MM-dd HH:mm:ss") & "')")
        ' The 32768 rows are above the threshold, so only the age of that log row decides whether
        ' a mail goes out.
        For i = 1 To 15
            bd.X("insert into AnosCriteriosAvaliacaoStructure select PK + (select max(PK) from AnosCriteriosAvaliacaoStructure) from AnosCriteriosAvaliacaoStructure")
        Next
        Dim tarefa As New RalreBex.NotificarCriteriosDuplicados()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        ' A previous run 29 days back blocks the mail, and one 31 days back lets it through.
        Assert.Equal(emails, bd.Emails().Count)
    End Sub

    <Fact>
    Public Sub NotificarFotosAlunosDanificadas_EnviaOsAlunosComFotoVaziaOuANulos()
        Dim bd As New Bd("create table Imagem (PK_Imagem integer primary key, FK_Aluno int, Imagem blob)", "create table I_IdentAluno (PK_IdentAluno integer primary key, NumeroProcesso int, Nome text)")
        ' Photo 1 is three zero bytes, photo 2 contains a nonzero byte, photo 3 is null, and photo
        ' 4 is empty but has no I_IdentAluno row.
        bd.X("insert into I_IdentAluno values (1, 1111, 'Ana')", "insert into I_IdentAluno values (2, 2222, 'Rui')", "insert into I_IdentAluno values (3, 3333, 'Eva')",
             "insert into Imagem values (1, 1, x'000000')", "insert into Imagem values (2, 2, x'0001')", "insert into Imagem values (3, 3, null)", "insert into Imagem values (4, 9, x'')")
        Dim tarefa As New RalreBex.NotificarFotosAlunosDanificadas()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        Dim mail = Assert.Single(bd.Emails())
        ' The reported students are joined by <br />, with NumeroProcesso before Nome, for photos
        ' 1 and 3 in that order.
        Assert.Contains("1111 Ana<br />3333 Eva", mail)
        ' Photo 2 has a nonzero byte and is not reported.
        Assert.DoesNotContain("2222", mail)
    End Sub
End Class
