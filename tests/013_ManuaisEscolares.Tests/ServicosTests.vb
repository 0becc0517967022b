Imports ManuaisEscolares.Models
Imports ManuaisEscolares.Services

Public Class ServicosTests

    ''' <summary>
    ''' xUnit creates a new instance of this class for each test, so the constructor's seed rows are
    ''' inserted before every test. bd.X runs statements in order, and bd.Q returns a DataTable that
    ''' the tests read directly.
    ''' </summary>
    Private ReadOnly bd As New Escola
    Private ReadOnly servico As New ManuaisGeral

    Public Sub New()
        ' Matemática 7 of 2023 (id 12) is lent to Ana and comes back; its stock has a direct entry and exit.
        bd.X("insert into I_IdentAluno values (100, 'Ana Sousa', 55)",
             "insert into S_Candidatura (PK_Candidatura, FK_Aluno, FK_Turma, FK_Ano, AnoLectivo, EmprestimoLivros) values (1, 100, 3, 7, 2023, 0)",
             "insert into S_ManualEscolarAluno (FK_ManualEscolarAnoLetivo, Data, Turma, FK_Estado, Valor, Subsidio, Devolucao, NRegisto, FK_Candidatura, Bolsa) values (12, '2023-09-15', '7A', 1, 12, 1, '2024-06-20', 1, 1, 0)",
             "insert into S_RegistoManualEntradaSaida (FK_ManualEscolarAnoLetivo, DataMovimento, TipoMovimento, Quantidade) values (12, '2023-09-01', 'Entrada', 5), (12, '2024-01-10', 'Saída', 1)")
    End Sub

    ''' <summary>
    ''' Loads one manual through the service. Single throws unless exactly one manual comes back, so
    ''' a wrong id fails here rather than in a later assertion.
    ''' </summary>
    Private Function Manual(id As Integer) As Manual
        Return servico.GetManuaisEscolares(New List(Of Integer) From {id}).Single()
    End Function

    <Fact>
    Public Sub ORegistoDeStockJuntaEmprestimosEMovimentosPorDia()
        Dim livro = servico.GetManuaisStock(Manual(10))

        ' Every day with a movement becomes a key, in date order: the direct entry of 1 Sep, Ana's
        ' lending on 15 Sep, the direct exit of 10 Jan and her return on 20 Jun (the Devolucao
        ' date).
        Assert.Equal({#9/1/2023#, #9/15/2023#, #1/10/2024#, #6/20/2024#}, livro.Keys)
        ' Formats each line of one day as name|entry|exit|stock, joined by ; when a day has
        ' several lines.
        Dim dia = Function(d As Date) String.Join(";", livro(d).Select(Function(l) l.NomeAlunoOuDescricao & "|" & l.QtEntrada & "|" & l.QtSaida & "|" & l.Stock))
        Assert.Equal("Entrada Manual|5|0|5", dia(#9/1/2023#))
        ' Stock on each line is that line's entry minus its exit, not a running total: 5-0=5 on
        ' the first day, 0-1=-1 for both exits, 1-0=1 for the return.
        Assert.Equal("Ana Sousa|0|1|-1", dia(#9/15/2023#))
        Assert.Equal("Saída Manual|0|1|-1", dia(#1/10/2024#))
        Assert.Equal("Ana Sousa|1|0|1", dia(#6/20/2024#))
    End Sub

    <Fact>
    Public Sub ManuaisIguaisSaoOsDeOutrosAnosComADisciplinaOAnoEOCodigo()
        bd.X("insert into D_ManualEscolar (PK_ManualEscolar, Titulo, Isbn, Codigo, Disciplina, FK_AnoEscolarRefer) values (3, 'Matemática 7 B', '999', 'M7B', 'Matemática', 7)",
             "insert into D_ManualEscolarAnoLetivo (PK_ManualEscolarAnoLetivo, FK_ManualEscolar, FK_EscolaAgrupamento, AnoLectivo, FK_AnoEscolar, Ativo) values (13, 3, 1, 2023, 7, 1)")

        ' Manual 13, added just above, is not in the result for 10, which holds only 12. An id
        ' with no manual, such as 99, gives an empty list rather than an error.
        Assert.Equal({12}, servico.ProcuraManuaisIguais(10).Select(Function(m) m.ID_ManualEscolarAnoLetivo))
        Assert.Empty(servico.ProcuraManuaisIguais(99))
        ' The values are student names, here only Ana from the seeded lending.
        Assert.Equal({"Ana Sousa"}, servico.DevAlunosComEsteManual(10).Values)
    End Sub

    <Fact>
    Public Sub DistribuicaoPorEscaloesDoAnoSoComManuaisQueExistem()
        bd.X("insert into S_DistribuicaoManuaisPorEscaloes (FK_Manual, AnoLectivo, EscalaoA, EscalaoB, EscalaoPOPHA, EscalaoPOPHB) values (1, 2024, 1, 0, 1, 0), (99, 2024, 1, 1, 1, 1), (2, 2023, 1, 1, 0, 0)")

        ' Single proves that only the row for manual 1 comes back for 2024. The row for 99 has no
        ' manual behind it, and the 2023 row belongs to another year.
        Dim d = servico.GetDistribuicaoManuaisEscolaresPorAnoLectivo(2024).Single()
        Assert.Equal("Matemática 7", d.Manual.Titulo)
        ' The bit columns read back as booleans in the order A, B, POPHA, POPHB, so 1,0,1,0
        ' becomes True, False, True, False.
        Assert.Equal({True, False, True, False}, {d.EscalaoA, d.EscalaoB, d.EscalaoPOPHA, d.EscalaoPOPHB})
        Assert.Empty(servico.GetDistribuicaoManuaisEscolaresPorAnoLectivo(2022))
    End Sub

    <Fact>
    Public Sub EmprestimoNumeraOsRegistosEMarcaACandidaturaAteNaoRestarNenhum()
        bd.X("insert into S_Candidatura (PK_Candidatura, FK_Aluno, AnoLectivo, EmprestimoLivros) values (2, 101, 2024, 0)")
        ' NRegisto is given as 5, 0, 0. The argument 10 + (i Mod 2) alternates 10, 11, 10. The
        ' last argument is true only for i = 2, and it comes back as Bolsa False, False, True.
        Dim registos = {5, 0, 0}.Select(Function(n, i) New ManuaisAlunos(0, n, #9/10/2024#, Manual(10), "7B", 1, 12.5, False, #1/1/1900#, 2, 10 + (i Mod 2), i = 2)).ToList()

        ' New records are numbered after those in the list and those already stored.
        servico.SaveManuaisAlunos(registos.Take(2).ToList(), "ana")
        ' The third record is saved alone, so its number can only come from what is already
        ' stored.
        servico.SaveManuaisAlunos(registos.Skip(2).ToList(), "ana")

        ' The first record keeps 5, the second gets 6 after it, and the third gets 7 from the
        ' stored maximum. The numbers are written back into the objects that were passed in.
        Assert.Equal({5, 6, 7}, registos.Select(Function(r) r.NRegisto))
        Assert.Equal(7, servico.DevMaxNRegistoManualAluno(2))
        Assert.Equal({False, False, True}, bd.Q("select Bolsa from S_ManualEscolarAluno where FK_Candidatura = 2 order by NRegisto").Rows.Cast(Of DataRow)().Select(Function(r) CBool(r(0))))
        ' Saving lending records sets EmprestimoLivros on the candidature from 0 to 1.
        Assert.True(CBool(bd.Q("select EmprestimoLivros from S_Candidatura where PK_Candidatura = 2").Rows(0)(0)))

        ' The flag stays set while any record of the candidature remains. It is cleared only after
        ' the third and last record is removed.
        servico.RetiraLigacaoAlunoManual(registos(0).IdManualAluno, True, 2)
        Assert.True(CBool(bd.Q("select EmprestimoLivros from S_Candidatura where PK_Candidatura = 2").Rows(0)(0)))
        servico.RetiraLigacaoAlunoManual(registos(1).IdManualAluno, True, 2)
        servico.RetiraLigacaoAlunoManual(registos(2).IdManualAluno, True, 2)
        Assert.False(CBool(bd.Q("select EmprestimoLivros from S_Candidatura where PK_Candidatura = 2").Rows(0)(0)))
        Assert.False(servico.AlunoTemManual(2, 10))
    End Sub
End Class
