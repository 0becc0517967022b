Public Class NotificacoesTests
    Private Const Dl55 = "create table C_Curso (PK_Curso integer primary key, Nome text, Codigo_Interno int, CursoOficial int)"
    Private Const Dl55b = "create table C_MatrizCurricular (PK_MatrizCurricular integer primary key, FK_Curso int, FK_Disciplina int)"
    Private Const Dl55c = "create table C_CorrespondenciaTipoDisciplinasSecundario (PK_Correspondencia integer primary key, Fk_MatrizCurricular int, Fk_TipoDisciplina int)"
    Private Const Dl55d = "create table C_Disciplina (PK_Disciplina integer primary key, Sigla text, NomeExtenso text)"

    <Fact>
    Public Sub NotificaDL55_EnviaAsMatrizesComADisciplinaErrada()
        Dim bd As New Bd(Dl55, Dl55b, Dl55c, Dl55d)
        bd.X("insert into C_Curso values (1, 'Ciências e Tecnologias', 635, 1)",
             "insert into C_Curso values (2, 'Línguas e Humanidades', 637, 1)",
             "insert into C_MatrizCurricular values (10, 1, 202)", "insert into C_MatrizCurricular values (20, 2, 300)",
             "insert into C_Disciplina values (202, 'FIL', 'Filosofia')", "insert into C_Disciplina values (300, 'OUT', 'Outra')",
             "insert into C_CorrespondenciaTipoDisciplinasSecundario values (1, 10, 3)",
             "insert into C_CorrespondenciaTipoDisciplinasSecundario values (2, 20, 3)")

        Call New RalreBex.NotificaDL55().Run()

        Dim mail = Assert.Single(bd.Emails())
        Assert.Contains("misarix@escola.test", mail)
        Assert.Contains("PK_MatrizCurricular: 20", mail)
        Assert.DoesNotContain("PK_MatrizCurricular: 10", mail)
    End Sub
End Class
