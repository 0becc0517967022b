Imports MilaLia.Core.Extensions.Data
Imports RalreBex.Regular.Aux

Public Class HorariosTests
    ''' <summary>
    ''' H_Horario with every column the schedule tasks read or write. SQLite's loose typing lets Dia
    ''' and CreatedOn hold the plain text that Celula inserts.
    ''' </summary>
    Public Const Horario = "create table H_Horario (PK_Horario integer primary key, Dia datetime, HoraInicio text, HoraTermo text, NumeroTurno int, GrupoApoio text, FK_Professor int, FK_Turma int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int, FK_ActividadeNaoLectiva int, FK_TipoDisciplina int, FK_ProfessorActividadeNaoLectiva int, FK_Sala int, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)"
    ''' <summary>
    ''' Public so other test classes can reuse the same M_Turma schema; ManutencaoTests adds it to
    ''' its Habilitacoes set.
    ''' </summary>
    Public Const Turma = "create table M_Turma (PK_Turma integer primary key, AnoLectivo int, FK_Ano int, Designacao text, FK_ProfessorDirectorTurma int, Previstas1P int, Previstas2P int, Previstas3P int, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)"

    ''' <summary>
    ''' Builds one H_Horario insert, always from 8:30 to 9:20, with an empty GrupoApoio and
    ''' FK_ActividadeNaoLectiva 0. Values are concatenated into the SQL text, so dia and criado must
    ''' be literals without quotes. For example, Celula(2, 3, 12) gives key 2, turma 3, disciplina
    ''' 12 and professor 0 on the default Dia.
    ''' </summary>
    Private Shared Function Celula(pk As Integer, turma As Integer, disciplina As Integer, Optional professor As Integer = 0, Optional dia As String = "2017-01-02 00:00:00", Optional criado As String = "2014-01-01") As String
        Return "insert into H_Horario (PK_Horario, Dia, HoraInicio, HoraTermo, GrupoApoio, FK_Professor, FK_Turma, FK_Disciplina, FK_ActividadeNaoLectiva, CreatedOn) values (" &
            pk & ", '" & dia & "', '8:30', '9:20', '', " & professor & ", " & turma & ", " & disciplina & ", 0, '" & criado & "')"
    End Function

    <Fact>
    Public Sub CelulasNANoHorario_AvisaUmaVezEResolveATurma()
        Dim bd As New Bd(Horario, Turma)
        ' Turma 3 is FK_Ano 7 with Designacao A. Cells 1, 3 and 4 have disciplina 0, each on a
        ' different Dia, and cell 3 has the earliest. Cell 2 has disciplina 12.
        bd.X("insert into M_Turma (PK_Turma, FK_Ano, Designacao) values (3, 7, 'A')", Celula(1, 3, 0), Celula(2, 3, 12), Celula(3, 3, 0, dia:="2015-01-02 00:00:00"), Celula(4, 3, 0, dia:="2016-10-03 00:00:00"))

        ' Notify runs twice, but the assertion below expects a single e-mail in total.
        CelulasNANoHorario.Notify()
        CelulasNANoHorario.Notify()
        CelulasNANoHorario.SolveProblem(3)

        ' The turma is named in the mail as FK_Ano, a dash and Designacao, which gives 7-A.
        Assert.Contains("7-A", Assert.Single(bd.Emails()))
        ' Only cells 1 and 4 are moved to FK_Turma -3 and stamped with ModifiedBy. Cell 2 has a
        ' disciplina and cell 3 has the earliest Dia, so both keep turma 3 and an empty
        ' ModifiedBy.
        Assert.Equal("-3 0 TASK_CelulasNANoHorario|3 12 |3 0 |-3 0 TASK_CelulasNANoHorario", String.Join("|", bd.Q("select FK_Turma, FK_Disciplina, ifnull(ModifiedBy, '') m from H_Horario order by PK_Horario").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & r(2))))
    End Sub

    <Fact>
    Public Sub HorariosOrfaos_ListaApagaEGuardaNoLog()
        Dim bd As New Bd(Horario, Turma)
        ' Turma 3 exists. Cells 2 and 4 point at missing turma 40, cell 3 at missing 55 and cell 6
        ' at missing 77 with an older CreatedOn. Cell 5 has turma 0.
        bd.X("insert into M_Turma (PK_Turma, FK_Ano, Designacao) values (3, 7, 'A')",
             Celula(1, 3, 12), Celula(2, 40, 12), Celula(3, 55, 12), Celula(4, 40, 13), Celula(5, 0, 0), Celula(6, 77, 12, criado:="2012-01-01"))
        Dim h As New HorariosRelacionadosComTurmasInexistentes()

        ' The keys are the missing turmas in ascending order. Turma 77, whose only cell has the
        ' older CreatedOn, is left out, and so is turma 0.
        Assert.Equal({40, 55}, h.ListarNomesHorariosOrfaos().Keys.ToArray())
        ' The names are numbered from 0 in key order: 40 is Horário 0 and 55 is Horário 1.
        Assert.Equal({"Horário 0", "Horário 1"}, h.ListarNomesHorariosOrfaos().Values.ToArray())
        Assert.True(h.ListarSeHaCasos())
        h.ApagarCasos("teste", "127.0.0.1")

        ' Cells 2, 3 and 4, on turmas 40 and 55, are deleted. Cell 1 on the existing turma
        ' survives, and so do cell 5 on turma 0 and cell 6 on the older turma 77.
        Assert.Equal({1, 5, 6}, bd.Q("select PK_Horario from H_Horario order by PK_Horario").Distinct("PK_Horario").ToArray())
        ' The deletion is expected to leave exactly one D_Log row of this Tipo, with a non-null
        ' Ficheiro.
        Assert.Equal(1, bd.Q("select count(*) from D_Log where Tipo = '3F3F9278-3355-4370-98E9-D579660803CF' and Ficheiro is not null").FirstCell(0))
    End Sub

    <Fact>
    Public Sub HorariosOrfaos_GuardarComoOrfaoUsaUmaChaveNovaNegativa()
        Dim bd As New Bd(Horario, Turma)
        ' Only cell 1 belongs to turma 3. Turma -3 is already in use, so the new negative key must
        ' avoid it.
        bd.X(Celula(1, 3, 12, professor:=17), Celula(2, 5, 12), Celula(3, -3, 12))
        Dim h As New HorariosRelacionadosComTurmasInexistentes()

        ' Turma 3's cells get a new negative key. With -3 taken, the assertion expects -4, one
        ' below the lowest key present.
        h.GravarHorarioDaTurmaComoOrfao(3)
        ' This is given the new key -4. The expected FK_Professor of -17 shows the professor is
        ' negated rather than cleared.
        h.GravarRemocaoDoDocenteDoHorario(-4, "teste", "")

        Assert.Equal("-4 -17", String.Join(" ", bd.Q("select FK_Turma, FK_Professor from H_Horario where PK_Horario = 1").Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub HorarioDaTurma_AgrupaOsProfessoresDaMesmaAula()
        ' Besides the schedule tables, the listing needs rooms, disciplines, professors and
        ' non-teaching activities.
        Dim bd As New Bd(Horario, Turma, "create table D_Sala (PK_Sala integer primary key, Abreviatura text, Nome text)",
                         "create table C_Disciplina (PK_Disciplina integer primary key, Sigla text, NomeExtenso text)",
                         "create table P_Professor (PK_Professor integer primary key, Nome text)",
                         "create table D_ActividadeNaoLectiva (PK_ActividadeNaoLectiva integer primary key, Actividade text)")
        ' Cells 1 and 2 share turma, disciplina, Dia and times and differ only in professor, 17
        ' and 18.
        bd.X("insert into M_Turma (PK_Turma, FK_Ano, Designacao) values (3, 7, 'A')", "insert into C_Disciplina values (12, 'MAT', 'Matemática')",
             "insert into P_Professor values (17, 'Ana')", "insert into P_Professor values (18, 'Rui')",
             Celula(1, 3, 12, professor:=17, dia:="2017-01-02"), Celula(2, 3, 12, professor:=18, dia:="2017-01-02"))

        ' The date range encloses both cells' Dia, and the two cells are expected to collapse into
        ' one aula.
        Dim aula = Assert.Single(New HorariosRelacionadosComTurmasInexistentes().ListarHorarioDaTurma(3, #1/1/2017#, #1/31/2017#))

        ' No D_Sala row matches, so Sala reads n/a. NomeTurma joins FK_Ano 7, º and Designacao A,
        ' while Turma is the Designacao alone.
        Assert.Equal("MAT n/a 7º A A", String.Join(" ", aula.SiglaDisciplina, aula.Sala, aula.NomeTurma, aula.Turma))
        ' Agrupado lists professor 17 and then 18, following the cells' keys.
        Assert.Equal({"Ana", "Rui"}, aula.Agrupado.Select(Function(a) a.Professor).ToArray())
    End Sub
End Class
