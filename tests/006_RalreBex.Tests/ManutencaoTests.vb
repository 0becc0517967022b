Imports System.Drawing
Imports MilaLia.Core.Extensions.Data

Public Class ManutencaoTests
    <Fact>
    Public Sub Colocar5Digitos_ReescreveAsHorasDasSeteTabelasUmaVez()
        ' Each pair is a table and its own key column. The task is expected to rewrite HoraInicio
        ' and HoraTermo in all seven.
        Dim tabelas = {("D_AnoLectivoGrelha", "PK_AnoLectivoGrelha"), ("D_AnoLectivoTempoLectivo", "PK_AnoLectivoTempoLectivo"), ("H_Horario", "PK_Horario"),
                       ("M_MatriculaFalta", "PK_MatriculaFalta"), ("P_ProfessorSumario", "PK_ProfessorSumario"), ("P_SumariosNaoIntegrados", "PK_SumarioNaoIntegrado"), ("M_TempoLectivoTurma", "PK_TempoLectivoTurma")}
        ' Each table is created with only its key and the two time columns, passed to Bd as its
        ' DDL.
        Dim bd As New Bd(tabelas.Select(Function(t) "create table " & t.Item1 & " (" & t.Item2 & " integer primary key, HoraInicio text, HoraTermo text)").ToArray())
        For Each t In tabelas
            ' Each table gets the same three cases. Row 1 has unpadded 8:30 and 930, row 2 an
            ' empty string and a null, and row 3 10h5 with an empty end.
            bd.X("insert into " & t.Item1 & " values (1, '8:30', '930')", "insert into " & t.Item1 & " values (2, '', null)", "insert into " & t.Item1 & " values (3, '10h5', '')")
        Next
        Dim tarefa As New RalreBex.Colocar5DigitosNosCamposHoraInicioHoraTermo()
        ' Every BdItem in the dictionary maps to this test's database.
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()
        ' Between the two runs, row 1 of H_Horario goes back to the short form 7:00. The second
        ' run must leave it as it is, which shows the rewrite happens only once.
        bd.X("update H_Horario set HoraInicio = '7:00' where PK_Horario = 1")
        tarefa.Run()

        For Each t In tabelas
            ' ifnull shows nulls as 'null', so a null and an empty string stay distinguishable in
            ' the concatenated text.
            Dim horas = bd.Q("select ifnull(HoraInicio, 'null') || ' ' || ifnull(HoraTermo, 'null') from " & t.Item1 & " order by 1").Distinct(Of String)()
            ' 8:30 becomes 08:30, 930 becomes 09:30 and 10h5 becomes 10:05, while empty strings
            ' and nulls pass through. H_Horario keeps 7:00 from the update. Ordinal ordering on
            ' both sides makes the comparison independent of the row order.
            Assert.Equal({If(t.Item1 = "H_Horario", "7:00 09:30", "08:30 09:30"), " null", "10:05 "}.OrderBy(Function(x) x, StringComparer.Ordinal), horas.OrderBy(Function(x) x, StringComparer.Ordinal))
        Next
    End Sub

    ''' <summary>
    ''' This is the DDL shared by the merge tests. The 1st-cycle notes table has year columns for
    ''' every year but a grade only for the 4th, and M_Turma comes from HorariosTests.
    ''' </summary>
    Private Shared ReadOnly Habilitacoes As String() = {
        "create table D_Habilitacoes3Ciclo (PK_Habilitacoes3Ciclo integer primary key, FK_Aluno int)",
        "create table D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas integer primary key, FK_Habilitacoes3Ciclo int, FK_Disciplina int, NomeDisciplina text, AnoLect7Ano int, Nota7Ano text, AnoLect8Ano int, Nota8Ano text, AnoLect9Ano int, Nota9Ano text)",
        "create table D_Habilitacoes2Ciclo (PK_Habilitacoes2Ciclo integer primary key, FK_Aluno int)",
        "create table D_Habilitacoes2CicloNotas (PK_Habilitacoes2CicloNotas integer primary key, FK_Habilitacoes2Ciclo int, FK_Disciplina int, NomeDisciplina text, AnoLect5Ano int, Nota5Ano text, AnoLect6Ano int, Nota6Ano text)",
        "create table D_Habilitacoes1Ciclo (PK_Habilitacoes1Ciclo integer primary key, FK_Aluno int)",
        "create table D_Habilitacoes1CicloNotas (PK_Habilitacoes1CicloNotas integer primary key, FK_Habilitacoes1Ciclo int, FK_Disciplina int, NomeDisciplina text, AnoLect1Ano int, AnoLect2Ano int, AnoLect3Ano int, AnoLect4Ano int, Nota4Ano text)",
        "create table M_Matricula (PK_Matricula integer primary key, FK_Aluno int, FK_Turma int, FK_Nivel int)",
        HorariosTests.Turma}

    ''' <summary>
    ''' Student 1 has both subjects in the 3rd cycle: the old grade fills the new row's blank year
    ''' and the old row goes. Student 2, enrolled in 2012 at level 11, has the old subject only: it
    ''' is renamed. Student 3, with no 2012 enrolment, keeps it.
    ''' </summary>
    <Fact>
    Public Sub UneLinguaPortuguesa_JuntaEMudaAsNotasDoTerceiroCiclo()
        Dim bd As New Bd(Habilitacoes)
        ' Disciplina 4 is the subject being replaced and 168 the one kept, as the result below
        ' shows. Student 2's enrolment is at level 11 in turma 1, whose AnoLectivo is set. Student
        ' 3 has no enrolment.
        bd.X("insert into D_Habilitacoes3Ciclo values (1, 1)", "insert into D_Habilitacoes3Ciclo values (2, 2)", "insert into D_Habilitacoes3Ciclo values (3, 3)",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota7Ano, Nota8Ano) values (10, 1, 4, '3', '4')",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota7Ano, Nota8Ano) values (11, 1, 168, '5', '')",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota7Ano) values (20, 2, 4, '3')",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota7Ano) values (30, 3, 4, '2')",
             "insert into M_Turma (PK_Turma, AnoLectivo) values (1, 2012)", "insert into M_Matricula values (1, 2, 1, 11)")

        Call New RalreBex.UneLinguaPortuguesaAPortuguesNasHabilitacoes2e3Ciclos().Run()

        ' Row 10 is gone, and its Nota8Ano of 4 has filled row 11's empty 8th year while row 11
        ' kept its own 7th-year grade of 5. Row 20 moved to 168, and row 30 stays on 4.
        Assert.Equal({"11 168 5 4", "20 168 3 ", "30 4 2 "}, bd.Q("select PK_Habilitacoes3CicloNotas || ' ' || FK_Disciplina || ' ' || Nota7Ano || ' ' || ifnull(Nota8Ano, '') from D_Habilitacoes3CicloNotas order by 1").Distinct(Of String)())
        ' A moved row also gets the new NomeDisciplina, not just the new FK_Disciplina.
        Assert.Equal("Português", bd.Q("select NomeDisciplina from D_Habilitacoes3CicloNotas where PK_Habilitacoes3CicloNotas = 20").FirstCell(""))
        ' The expected Descricao in the log names the cycle and the subject that changed.
        Assert.Contains("3º ciclo -> Mudou Língua Portuguesa", bd.Q("select Descricao from D_Log where Tipo = '3CA3A39B-6A94-48F2-9715-CFE3C6D432F4'").FirstCell(""))
    End Sub

    <Fact>
    Public Sub UneFisicoQuimica_NaoMexeNoSegundoCiclo()
        Dim bd As New Bd(Habilitacoes)
        ' Student 1 has two 2nd-cycle rows, on disciplinas 421 and 32, the second one without a
        ' grade.
        bd.X("insert into D_Habilitacoes2Ciclo values (1, 1)",
             "insert into D_Habilitacoes2CicloNotas (PK_Habilitacoes2CicloNotas, FK_Habilitacoes2Ciclo, FK_Disciplina, Nota5Ano) values (10, 1, 421, '3')",
             "insert into D_Habilitacoes2CicloNotas (PK_Habilitacoes2CicloNotas, FK_Habilitacoes2Ciclo, FK_Disciplina, Nota5Ano) values (11, 1, 32, '')")

        Call New RalreBex.UneCienciasFisicoQuimicasAFisicoQuimicaNasHabilitacoes2e3Ciclos().Run()

        ' Both rows are still there, so this merge does not touch the 2nd cycle.
        Assert.Equal(2, bd.Q("select count(*) from D_Habilitacoes2CicloNotas").FirstCell(0))
    End Sub

    <Fact>
    Public Sub UneTIC_JuntaNoTerceiroCiclo()
        Dim bd As New Bd(Habilitacoes)
        ' Row 10 on 220 has a 9th-year grade of 4, and row 11 on 71 has none.
        bd.X("insert into D_Habilitacoes3Ciclo values (1, 1)",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota9Ano) values (10, 1, 220, '4')",
             "insert into D_Habilitacoes3CicloNotas (PK_Habilitacoes3CicloNotas, FK_Habilitacoes3Ciclo, FK_Disciplina, Nota9Ano) values (11, 1, 71, null)")

        Call New RalreBex.UneTICATICNasHabilitacoes1e2e3Ciclos().Run()

        ' One row is left, on 71, and it carries the grade of 4 taken from 220.
        Assert.Equal("71 4", String.Join(" ", bd.Q("select FK_Disciplina, Nota9Ano from D_Habilitacoes3CicloNotas").Rows.Cast(Of DataRow).Single().ItemArray))
    End Sub

    ''' <summary>
    ''' Draws a blank bitmap of the given size and returns its PNG bytes as a SQLite blob literal
    ''' x'…'.
    ''' </summary>
    Private Shared Function Png(largura As Integer, altura As Integer) As String
        Using b As New Bitmap(largura, altura), ms As New MemoryStream()
            b.Save(ms, Imaging.ImageFormat.Png)
            ' BitConverter writes dash-separated hex pairs, and removing the dashes gives the
            ' plain hex form that the literal needs.
            Return "x'" & BitConverter.ToString(ms.ToArray()).Replace("-", "") & "'"
        End Using
    End Function

    ''' <summary>
    ''' Decodes the blob in the first cell of the query's first row and returns its size as width x
    ''' height. It throws if there is no row or the bytes are not an image.
    ''' </summary>
    Private Shared Function Tamanho(bd As Bd, consulta As String) As String
        Using ms As New MemoryStream(CType(bd.Q(consulta).Rows(0)(0), Byte())), img = Image.FromStream(ms)
            Return img.Width & "x" & img.Height
        End Using
    End Function

    <Fact>
    Public Sub ResizeSchoolPhotos_ReduzOsLogotiposGrandes()
        Dim bd As New Bd("create table LogotiposRelatoriosEnsinoBasico (PK_LogotipoRelatorioEnsinoBasico integer primary key, LogotipoEscola blob, LogotipoMinisterio blob)")
        ' The school logo is 1600x1000 and the other logo 300x200.
        bd.X("insert into LogotiposRelatoriosEnsinoBasico values (1, " & Png(1600, 1000) & ", " & Png(300, 200) & ")")
        Dim tarefa As New RalreBex.ResizeSchoolPhotos()
        tarefa.SetupDataConnections(bd.Ligacoes())

        tarefa.Run()

        ' The large logo is halved to 800x500, which keeps its 8:5 ratio.
        Assert.Equal("800x500", Tamanho(bd, "select LogotipoEscola from LogotiposRelatoriosEnsinoBasico"))
        ' The small logo is left at its size.
        Assert.Equal("300x200", Tamanho(bd, "select LogotipoMinisterio from LogotiposRelatoriosEnsinoBasico"))
    End Sub

    <Fact>
    Public Sub ResizePhotosPessoal_ReduzAsFotosUmaVezPorDia()
        Dim bd As New Bd("create table Imagens_Pessoal (PK_ImagensPessoal integer primary key, Imagem blob)")
        bd.X("insert into Imagens_Pessoal values (1, " & Png(900, 1200) & ")")
        Dim tarefa As New RalreBex.ResizePhotosPessoal()
        tarefa.SetupDataConnections(bd.Ligacoes())

        ' The first run shrinks the 900x1200 photo.
        tarefa.Run()
        ' The photo is replaced with a new large image before the second run.
        bd.X("update Imagens_Pessoal set Imagem = " & Png(1000, 1000))
        tarefa.Run()

        ' The second run, made on the same day, leaves the 1000x1000 image untouched.
        Assert.Equal("1000x1000", Tamanho(bd, "select Imagem from Imagens_Pessoal"))
        ' The log is expected to count one resized Imagens_Pessoal.Imagem, which comes from the
        ' first run.
        Assert.Contains("Imagens_Pessoal.Imagem: 1", bd.Q("select Descricao from D_Log where Tipo = '2BC5A234-1222-4BBE-B16A-70F258700EE8'").FirstCell(""))
    End Sub

    <Fact>
    Public Sub ResizePhotosAlunos_ReduzAsFotosDosAlunos()
        Dim bd As New Bd("create table Imagem (PK_Imagem integer primary key, FK_Aluno int, Imagem blob)")
        ' Row 2 holds a single byte that is not an image, and the run still has to reach row 1.
        bd.X("insert into Imagem values (1, 5, " & Png(1200, 1600) & ")", "insert into Imagem values (2, 6, x'00')")

        Call New RalreBex.ResizePhotosAlunos().Run()

        ' The 1200x1600 photo is halved to 600x800.
        Assert.Equal("600x800", Tamanho(bd, "select Imagem from Imagem where PK_Imagem = 1"))
    End Sub
End Class
