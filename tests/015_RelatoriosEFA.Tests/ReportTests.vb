Imports System.Data
Imports System.Drawing

' One test per EFA report: built from its Construtor/Formula through its public API, rendered to
' text by the Telerik stand-in, and the given data looked for in the output.
Public Class ReportTests

    ''' <summary>
    ''' Every test turns its report into plain text here and then searches that text.
    ''' </summary>
    Friend Shared Function Render(report As Telerik.Reporting.Report) As String
        Return Telerik.Reporting.TextRendering.Render(report)
    End Function

    ''' <summary>
    ''' Runs once before the first test. DadosComuns is shared, so this name and the logo and
    ''' contact values set by later tests stay in place for the tests that follow.
    ''' </summary>
    Shared Sub New()
        DadosComuns.Escola.Nome = "Escola Comum"
    End Sub

    <Fact>
    Public Sub EFA002_ListsTheSummaries()
        Dim rpt As New EFA002(New EFA002.Construtor With {.NomeMod = "EFA002", .Escola = "Escola EFA", .NomeTurma = "T1", .AnoLetivo = "2024/2025", .Disc1 = "Matemática", .Empresa = "Empresa"})
        rpt.AddSource({New EFA002.Formula With {.Docente = "Prof. Ana", .TextoSumario = "Frações", .NumSumario = 7, .Data = New Date(2025, 1, 6)}})

        Dim text = Render(rpt)

        Assert.Contains("Prof. Ana", text)
        Assert.Contains("Frações", text)
        ' The class name is printed after the label "Turma: ".
        Assert.Contains("Turma: T1", text)
    End Sub

    <Fact>
    Public Sub EFA002_AddSourceFromDataTable()
        Dim table As New DataTable()
        table.Columns.Add("Docente", GetType(String))
        table.Columns.Add("TextoSumario", GetType(String))
        table.Rows.Add("Prof. Rui", "Equações")
        ' A DataTable holding only some of the Formula columns is enough for a report with the
        ' default Construtor.
        Dim rpt As New EFA002(New EFA002.Construtor())
        rpt.AddSource(table)

        Dim text = Render(rpt)

        Assert.Contains("Prof. Rui", text)
        Assert.Contains("Equações", text)
    End Sub

    <Fact>
    Public Sub EFA003_ListsTeachersBySubject()
        Dim rpt As New EFA003(New EFA003.Construtor With {.Curso = "Técnico de Informática", .DataInicio = "2024-09", .DataFim = "2025-06"})
        rpt.AddSource({New EFA003.Formula With {.Disciplina = "Português", .Professor = "Prof. Rita", .Horas = 25}})

        Dim text = Render(rpt)

        Assert.Contains("Técnico de Informática", text)
        Assert.Contains("Português", text)
        Assert.Contains("Prof. Rita", text)
    End Sub

    <Fact>
    Public Sub EFA004b_ListsStudentsUnderTheModuleHeaders()
        Dim rpt As New EFA004b(New EFA004b.Construtor With {.Curso = "Curso EFA", .NomeTurma = "T2"})
        ' The module headers are set apart from the rows, and unset headers are left out.
        rpt.SetCabecalhoDaTabela(New EFA004b.NomeDisciplina With {.Disc1 = "UFCD 1", .Disc6 = "UFCD 6"})
        rpt.AddSource({New EFA004b.Formula With {.NumProcesso = "1001", .NomeAluno = "Joana Silva", .HFrequentadas_1 = 10}})

        Dim text = Render(rpt)

        Assert.Contains("UFCD 1", text)
        Assert.Contains("UFCD 6", text)
        Assert.Contains("Joana Silva", text)
        Assert.Contains("1001", text)
    End Sub

    <Fact>
    Public Sub EFA008_ListsTheClass()
        Dim rpt As New EFA008_RelacaoDeTurma2(New EFA008_RelacaoDeTurma2.Construtor With {.Curso = "Curso EFA", .DiretorTurma = "Dir. Paulo", .IDRelatorio = "EFA008"})
        rpt.AddSource({New EFA008_RelacaoDeTurma2.Formula With {.Nome = "Carlos Sousa", .NumProcesso = "77", .Situacao = "X", .Percurso = "B3"}})

        Dim text = Render(rpt)

        Assert.Contains("Carlos Sousa", text)
        Assert.Contains("Dir. Paulo", text)
        Assert.Contains("B3", text)
    End Sub

    <Fact>
    Public Sub EFA010b_CertifiesTheStudent()
        Dim rpt As New EFA010b_Certidao_Matricula(New EFA010b_Certidao_Matricula.Construtor With {.IDRelatorio = "EFA010b", .Escola = "Escola EFA"}, False)
        rpt.AddSource(New EFA010b_Certidao_Matricula.Formula With {.NomeAluno = "Marta Dias", .NomeChefeSA = "Chefe SA", .ServicoAdmin = "Serviços", .NumProcesso = "555"})
        ' The source is passed to the report only when SetToReport is called after AddSource.
        rpt.SetToReport()

        Dim text = Render(rpt)

        Assert.Contains("Marta Dias", text)
        Assert.Contains("Chefe SA", text)
        ' The school's details come from DadosComuns, set after the constructor's own values.
        Assert.Contains("Escola Comum", text)
    End Sub

    <Fact>
    Public Sub EFA015_ListsHoursAndAbsencesPerModule()
        Dim rpt As New EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos(New EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.Construtor With {.Curso = "Curso EFA"})
        rpt.SetCabecalhoDaTabela(New EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.NomeDisciplina With {.Disc1 = "UFCD 1", .Disc6 = "UFCD 6"})
        ' The hours and percentages are strings and are printed as given, comma included.
        rpt.AddSource({New EFA015_RelacaoHorasFrequentadasAlunosComPercentagemETempos.Formula With {.NumeroProcesso = "2002", .NomeAluno = "Rui Costa", .HFrequentadas_1 = "12,50", .PFaltas_6 = "7%"}})

        Dim text = Render(rpt)

        Assert.Contains("UFCD 6", text)
        Assert.Contains("Rui Costa", text)
        Assert.Contains("12,50", text)
        Assert.Contains("7%", text)
    End Sub

    <Fact>
    Public Sub EFA016_MapsAbsencesPerModule()
        Dim rpt As New EFA016_MapaFaltasModulos(New EFA016_MapaFaltasModulos.Construtor With {.Curso = "Curso EFA", .NomeTurma = "T3"})
        rpt.SetCabecalhoDaTabela(New EFA016_MapaFaltasModulos.NomeDisciplina With {.Disc1 = "UFCD 1"})
        rpt.AddSource({New EFA016_MapaFaltasModulos.Formula With {.Processo = "3003", .Nome = "Ana Lopes"}})

        Dim text = Render(rpt)

        Assert.Contains("UFCD 1", text)
        Assert.Contains("Ana Lopes", text)
        Assert.Contains("T3", text)
    End Sub

    <Fact>
    Public Sub EFA019_ListsAttendanceAndSignatures()
        Dim dados As New List(Of EFA019.Formula) From {
            New EFA019.Formula With {.Numero = "1", .NomeAluno = "Pedro Reis", .HorasDadas = "30", .HorasAssistidas = "28", .Mediador = "Med. Sara",
                                     .Assinaturas = New List(Of EFA019.Formula.Assinatura) From {New EFA019.Formula.Assinatura With {.Assinatura = "Prof. Luís"}}}}
        Dim rpt As New EFA019(dados, New EFA019.Construtor With {.Disciplina = "Inglês", .Turma = "T4", .MostraDiretor = True})

        Dim text = Render(rpt)

        Assert.Contains("Pedro Reis", text)
        Assert.Contains("Inglês", text)
        Assert.Contains("Med. Sara", text)
        Assert.Contains("Prof. Luís", text)
    End Sub

    <Fact>
    Public Sub EFA023_ConvenesTheMeeting()
        Dim rpt As New EFA023(New EFA023.Construtor With {.NomeMod = "EFA023", .Empresa = "Empresa"})
        Dim item As New EFA023.Formula With {.TipoConvocatoria = "Reunião de Avaliação", .Escola = "Escola EFA", .CargoDireccao = "A Diretora"}
        item.ListaDados.Add(New EFA023.Formula.Dados With {.NumPonto = "1", .DescricaoPonto = "Avaliação"})
        rpt.SetToReport(item)

        Dim text = Render(rpt)

        Assert.Contains("Reunião de Avaliação", text)
        Assert.Contains("A Diretora", text)
        Assert.Contains("Escola EFA", text)
    End Sub

    <Fact>
    Public Sub EFA025_ListsGradesUnderModuleAndSubjectHeaders()
        Dim rpt As New EFA025(New EFA025.Construtor With {.Curso = "Curso EFA", .NomeTurma = "T5"})
        rpt.AddSource(New List(Of EFA025.Formula.Dados) From {New EFA025.Formula.Dados With {.NumProcesso = "4004", .Nome = "Sofia Melo", .Campo3 = "14"}},
                      New List(Of EFA025.Formula.Assinatura) From {New EFA025.Formula.Assinatura With {.Assinatura = "Prof. Vasco"}},
                      "Med. Inês", "01/07/2025", "02/07/2025")
        ' Here the headers are set after the data, and SetToReport comes last.
        rpt.SetCabecalhoDaTabela(New EFA025.Cabecalho With {.Disciplina3 = "STC", .Modulo3 = "UFCD 3"})
        rpt.SetToReport()

        Dim text = Render(rpt)

        Assert.Contains("Sofia Melo", text)
        Assert.Contains("STC", text)
        Assert.Contains("UFCD 3", text)
        Assert.Contains("Med. Inês", text)
        Assert.Contains("Prof. Vasco", text)
    End Sub

    <Fact>
    Public Sub PautaAgrupada_BuildsOneSubReportPerPageOfColumns()
        Dim rpt As New PautaAgrupada(New PautaAgrupada.Construtor With {.NomeEscola = "Escola EFA", .Turma = "T6", .Mediador = "Med. Nuno"})
        Dim alunos = Enumerable.Range(1, 22).Select(Function(n) New PautaAgrupada.Linhas(n, "Aluno " & n, "Apto", Enumerable.Range(1, 25).Select(Function(i) "N" & i).ToList())).ToList()
        Dim dados As New PautaAgrupada.Dados(
            New List(Of PautaAgrupada.Grupo) From {New PautaAgrupada.Grupo("Área A", Enumerable.Range(1, 15).Select(Function(i) "A" & i).ToList()),
                                                   New PautaAgrupada.Grupo("Área B", Enumerable.Range(1, 10).Select(Function(i) "B" & i).ToList())},
            alunos)
        rpt.SetDataSource(dados, True)

        Dim text = Render(rpt)

        ' 25 columns with at most 20 per page: two pages, the second repeats group B for its last
        ' 5 columns, and every student, past the 20th too, is on both pages.
        Assert.Equal(2, CountOf(text, "Área B"))
        ' The 15 columns of A plus B1 to B5 fill the 20 columns of the first page, so A appears
        ' once and only B6 to B10 move to the second page.
        Assert.Equal(1, CountOf(text, "Área A"))
        Assert.Contains("B10", text)
        Assert.Equal(2, CountOf(text, "Aluno 22"))
        Assert.Contains("Med. Nuno", text)
    End Sub

    <Fact>
    Public Sub EFA007_EFA006_TitleFollowsTheConfiguration()
        Dim dados As New RelHrsFreqAlunAnual_EFA007_EFA006.Construtor With {.Curso = "Curso EFA", .Jan = "Janeiro", .Sete = "Setembro"}
        Dim docentes = {New RelHrsFreqAlunAnual_EFA007_EFA006.Formula With {.Docente = "Prof. Helena", .H1 = 12}}

        ' The default Configuracao prints the EFA006 title. With ImprimirEFA006 False, the same
        ' data prints the EFA007 title.
        Dim efa006 As New RelHrsFreqAlunAnual_EFA007_EFA006(dados, New RelHrsFreqAlunAnual_EFA007_EFA006.Configuracao())
        efa006.AddSource(docentes)
        Dim efa007 As New RelHrsFreqAlunAnual_EFA007_EFA006(dados, New RelHrsFreqAlunAnual_EFA007_EFA006.Configuracao With {.ImprimirEFA006 = False})
        efa007.AddSource(docentes)

        Dim text006 = Render(efa006)
        Assert.Contains("HORAS LECCIONADAS PELOS DOCENTES", text006)
        Assert.Contains("Prof. Helena", text006)
        Assert.Contains("Setembro", text006)
        Assert.Contains("HORAS FREQUENTADAS PELOS ALUNOS", Render(efa007))
    End Sub

    <Fact>
    Public Sub EFA005_ListsMonthlyHoursPerStudent()
        Dim rpt As New RelacaoHorasFrequentadasAluno_EFA005(New RelacaoHorasFrequentadasAluno_EFA005.Construtor With {.Curso = "Curso EFA", .Mes = "Março", .Dia1 = "03", .Dia23 = "31"},
                                                            New RelacaoHorasFrequentadasAluno_EFA005.Configuracao())
        rpt.AddSource({New RelacaoHorasFrequentadasAluno_EFA005.Formula With {.NomeAluno = "Beatriz Cruz", .PrimeiroDia = 3, .Total = 3}})

        Dim text = Render(rpt)

        Assert.Contains("Beatriz Cruz", text)
        Assert.Contains("Março", text)
        Assert.Contains("31", text)
    End Sub

    <Fact>
    Public Sub EFA004b_SecondTableOnlyWithASixthModule()
        Dim rpt As New EFA004b(New EFA004b.Construtor())

        ' Disc6 made only of blanks counts as absent, and Disc7 alone does not show the second
        ' table.
        rpt.SetCabecalhoDaTabela(New EFA004b.NomeDisciplina With {.Disc6 = "  ", .Disc7 = "UFCD 7"})
        Assert.False(rpt.MySource.MostraSegundaTabela)
        ' Each call recomputes the flag from the headers it is given.
        rpt.SetCabecalhoDaTabela(New EFA004b.NomeDisciplina With {.Disc6 = "UFCD 6"})
        Assert.True(rpt.MySource.MostraSegundaTabela)
    End Sub

    <Fact>
    Public Sub EFA010b_FirstRecordFillsTheSeededEntryAndAseIsAppended()
        Dim rpt As New EFA010b_Certidao_Matricula(New EFA010b_Certidao_Matricula.Construtor(), False)
        rpt.AddSource({New EFA010b_Certidao_Matricula.Formula With {.NomeAluno = "Marta Dias", .PrintaASE = True, .Ase = "A"},
                       New EFA010b_Certidao_Matricula.Formula With {.NomeAluno = "Luís Pinto"}})
        rpt.SetToReport()

        Dim text = Render(rpt)

        ' One certificate per record: the first record fills the existing entry, the second is
        ' added, and only the first sets PrintaASE.
        Assert.Equal(2, CountOf(text, "certifica que:"))
        Assert.Contains("Luís Pinto", text)
        Assert.Contains("Escalão ASE: A", text)
    End Sub

    <Fact>
    Public Sub EFA019_DirectorHiddenUnlessAsked()
        Dim dados As New List(Of EFA019.Formula) From {New EFA019.Formula With {.NomeAluno = "Pedro Reis", .Diretor = "Dir. Marco"}}

        Assert.DoesNotContain("Dir. Marco", Render(New EFA019(dados, New EFA019.Construtor With {.MostraDiretor = False})))
        Assert.Contains("Dir. Marco", Render(New EFA019(dados, New EFA019.Construtor With {.MostraDiretor = True})))
    End Sub

    <Fact>
    Public Sub EFA008_FundedCoursePutsTheFseLogoWhereTheSchoolChose()
        ' A 2 by 2 PNG is written to memory, and its bytes become the shared logo, placed on the
        ' right.
        Using png As New IO.MemoryStream()
            Using logo As New Bitmap(2, 2)
                logo.Save(png, Imaging.ImageFormat.Png)
            End Using
            DadosComuns.Escola.LogotipoFundoSocialEuropeu = png.ToArray()
        End Using
        DadosComuns.Escola.PosicaoLogotipoFundoSocialEuropeu = Enums.Posicao.Direita

        Dim financiado As New EFA008_RelacaoDeTurma2(New EFA008_RelacaoDeTurma2.Construtor With {.CursoEcoFinanciado = True})
        Dim semFinanciamento As New EFA008_RelacaoDeTurma2(New EFA008_RelacaoDeTurma2.Construtor())

        ' The logo goes only into the box on the side the school chose, and only for a funded
        ' course.
        Assert.IsAssignableFrom(Of Image)(LogoValue(financiado, "pbLogoDireita"))
        Assert.Null(LogoValue(financiado, "pbLogoEsquerda"))
        Assert.Null(LogoValue(semFinanciamento, "pbLogoDireita"))
    End Sub

    Private Shared Function LogoValue(rpt As Telerik.Reporting.Report, name As String) As Object
        ' Find searches nested items too, and Single requires exactly one box with that name.
        Return DirectCast(rpt.Items.Find(name, True).Single(), Telerik.Reporting.PictureBox).Value
    End Function

    <Fact>
    Public Sub SetDadosComuns_ShowsTheSchoolContactsItHasAndHidesTheRest()
        DadosComuns.Escola.Email = "geral@escola.pt"
        DadosComuns.Escola.Morada = "Rua da Escola, 1"
        ' A telephone made only of blanks counts as missing, so its "Telf:" label is hidden.
        DadosComuns.Escola.Telefone = " "

        Dim text = Render(New EFA010b_Certidao_Matricula(New EFA010b_Certidao_Matricula.Construtor(), False))

        Assert.Contains("Email: geral@escola.pt", text)
        Assert.Contains("Rua da Escola, 1", text)
        Assert.DoesNotContain("Telf:", text)
    End Sub

    ''' <summary>
    ''' Counts matches without overlap, because each search resumes after the previous match: "aa"
    ''' occurs once in "aaa".
    ''' </summary>
    Friend Shared Function CountOf(text As String, part As String) As Integer
        Dim count = 0
        Dim i = text.IndexOf(part, StringComparison.Ordinal)
        While i >= 0
            count += 1
            i = text.IndexOf(part, i + part.Length, StringComparison.Ordinal)
        End While
        Return count
    End Function

End Class
