Imports MilaLia.Core.Extensions.Data

Public Class VocacionaisTests
    Private Shared ReadOnly Tabelas As String() = {
        "create table C_Nivel (PK_Nivel integer primary key, FK_NivelEnsino int)",
        "create table C_Curso (PK_Curso integer primary key, Nome text, Codigo_Interno int, CursoOficial int, FK_Nivel int, AnoLectivoInicio int, AnoLectivoFim int)",
        "create table C_MatrizCurricular (PK_MatrizCurricular integer primary key, FK_Curso int, FK_Disciplina int, Categoria text, SubCategoria text, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table C_DistribuicaoCurricular (PK_DistribuicaoCurricular integer primary key, FK_MatrizCurricular int, CargaHoraria real, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table C_MatrizModuloVocacional (PK_MatrizModuloVocacional integer primary key, FK_MatrizCurricular int, Nome text, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table D_AnoLectivo (PK_AnoLectivo integer primary key, Ano int, Activo int)",
        "create table M_OfertaCurricular (PK_OfertaCurricular integer primary key, FK_Turma int, FK_MatrizCurricular int)",
        "create table M_OfertaTurno (PK_OfertaTurno integer primary key, FK_OfertaCurricular int, Numero int, Previstas1P int, Previstas2P int, Previstas3P int)",
        "create table M_LinhaMatricula (PK_LinhaMatricula integer primary key, FK_Matricula int, FK_OfertaTurno int)",
        "create table M_LinhaMatriculaModuloVocacional (PK_LinhaMatriculaModuloVocacional integer primary key, FK_LinhaMatricula int, FK_MatrizModuloVocacional int, FK_Situacao int, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table M_AvaliacaoModuloVocacional (PK_Avaliacao integer primary key, FK_MatrizModuloVocacional int, FK_MatrizCurricular int, Nota text, ModifiedBy text, ModifiedOn datetime)",
        "create table M_MatriculaFalta (PK_MatriculaFalta integer primary key, FK_LinhaMatricula int, FK_MatrizModuloVocacional int, HoraInicio text, HoraTermo text, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        "create table P_ProfessorSumario (PK_ProfessorSumario integer primary key, FK_Turma int, FK_Disciplina int, FK_OfertaTurno int, FK_MatrizModuloVocacional int, DataSumario datetime, HoraInicio text, HoraTermo text, CreatedBy text, CreatedOn datetime, ModifiedBy text, ModifiedOn datetime)",
        HorariosTests.Turma}

    ''' <summary>Course 1 has its simulated practice (discipline 581); course 2, of the same vocational level, has not; course 3 is of another level.</summary>
    Private Shared Function Cursos() As Bd
        Dim bd As New Bd(Tabelas)
        bd.X("insert into C_Nivel values (30, 1)", "insert into C_Nivel values (31, 2)", "insert into D_AnoLectivo values (1, 2013, 1)",
             "insert into C_Curso (PK_Curso, Nome, FK_Nivel) values (1, 'Jardinagem', 30)", "insert into C_Curso (PK_Curso, Nome, FK_Nivel) values (2, 'Cozinha', 30)",
             "insert into C_Curso (PK_Curso, Nome, FK_Nivel) values (3, 'Mecânica', 31)",
             "insert into C_MatrizCurricular (PK_MatrizCurricular, FK_Curso, FK_Disciplina, SubCategoria) values (1, 1, 581, 'Prática simulada')",
             "insert into C_MatrizCurricular (PK_MatrizCurricular, FK_Curso, FK_Disciplina, SubCategoria) values (5, 2, 100, 'Vocacional')",
             "insert into C_MatrizModuloVocacional (PK_MatrizModuloVocacional, FK_MatrizCurricular, Nome) values (50, 5, 'Módulo 1')",
             "insert into M_Turma (PK_Turma, AnoLectivo, FK_Ano, Designacao) values (1, 2013, 7, 'V')",
             "insert into M_OfertaCurricular values (1, 1, 5)", "insert into M_OfertaTurno (PK_OfertaTurno, FK_OfertaCurricular, Numero) values (1, 1, 1)",
             "insert into M_LinhaMatricula values (1, 9, 1)",
             "insert into M_LinhaMatriculaModuloVocacional (FK_LinhaMatricula, FK_MatrizModuloVocacional, FK_Situacao) values (1, 50, 1)",
             "insert into M_AvaliacaoModuloVocacional (FK_MatrizModuloVocacional, FK_MatrizCurricular, Nota) values (50, 5, '14')",
             "insert into M_MatriculaFalta (FK_LinhaMatricula, FK_MatrizModuloVocacional) values (1, 50)",
             "insert into P_ProfessorSumario (FK_Turma, FK_Disciplina, FK_OfertaTurno, FK_MatrizModuloVocacional) values (1, 100, 1, 50)")
        Return bd
    End Function

    <Fact>
    Public Sub Run_EnviaOsCursosVocacionaisSemPraticaSimulada()
        Dim bd = Cursos()
        Dim tarefa As New RalreBex.CursosVocacionaisSemPraticaSimulada()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()
        tarefa.Run()

        Dim mail = Assert.Single(bd.Emails())
        Assert.Contains("Cozinha", mail)
        Assert.DoesNotContain("Jardinagem", mail)
        Assert.DoesNotContain("Mecânica", mail)
    End Sub

    <Fact>
    Public Sub MoverModulos_PassaOModuloENotasFaltasESumariosParaAPraticaSimulada()
        Dim bd = Cursos()
        Dim tarefa As New RalreBex.CursosVocacionaisSemPraticaSimulada()

        tarefa.MoverModulosParaPraticaSimulada({New GalmelioServices.DALDTOs.DTOModulo With {.Pk_MatrizModuloVocacional = 50, .Fk_MatrizCurricular = 5}}, 2, "teste", "")

        Dim nova = bd.Q("select PK_MatrizCurricular from C_MatrizCurricular where FK_Curso = 2 and FK_Disciplina = 581 and SubCategoria = 'Prática simulada'").FirstCell(0)
        Dim turno = bd.Q("select PK_OfertaTurno from M_OfertaTurno join M_OfertaCurricular on PK_OfertaCurricular = FK_OfertaCurricular where FK_MatrizCurricular = " & nova).FirstCell(0)
        Assert.NotEqual(0, nova)
        Assert.Equal(1.0, bd.Q("select CargaHoraria from C_DistribuicaoCurricular where FK_MatrizCurricular = " & nova).FirstCell(0.0))
        Assert.Equal(nova, bd.Q("select FK_MatrizCurricular from C_MatrizModuloVocacional where PK_MatrizModuloVocacional = 50").FirstCell(0))
        Assert.Equal(nova, bd.Q("select FK_MatrizCurricular from M_AvaliacaoModuloVocacional").FirstCell(0))
        Assert.Equal(turno.ToString(), bd.Q("select FK_OfertaTurno from P_ProfessorSumario").FirstCell(""))
        Assert.Equal(581, bd.Q("select FK_Disciplina from P_ProfessorSumario").FirstCell(0))
        ' The enrolment has no line in the new offer yet, so its module line and absence point at line 0.
        Assert.Equal(0, bd.Q("select FK_LinhaMatricula from M_MatriculaFalta").FirstCell(-1))
    End Sub

    ''' <summary>A course that starts in 2016 and has no end year still gets the practice in its classes of 2016.</summary>
    <Fact>
    Public Sub MoverModulos_CursoDepoisDe2014SemAnoFinalTemAPraticaNasTurmas()
        Dim bd = Cursos()
        bd.X("update C_Curso set AnoLectivoInicio = 2016, AnoLectivoFim = 0 where PK_Curso = 2", "update M_Turma set AnoLectivo = 2016")

        Call New RalreBex.CursosVocacionaisSemPraticaSimulada().MoverModulosParaPraticaSimulada({New GalmelioServices.DALDTOs.DTOModulo With {.Pk_MatrizModuloVocacional = 50, .Fk_MatrizCurricular = 5}}, 2, "teste", "")

        Assert.Equal(1, bd.Q("select count(*) from M_OfertaCurricular join C_MatrizCurricular on PK_MatrizCurricular = FK_MatrizCurricular where FK_Turma = 1 and FK_Disciplina = 581").FirstCell(0))
    End Sub
End Class
