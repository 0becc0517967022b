Imports Caracterizacao.Helpers
Imports Caracterizacao.ViewLogic
Imports MilaLia.Core
Imports MilaLia.Core.Shared
Imports Relatorios.Alunos
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

' Tests set shared state (DadosComuns' school, the SQL helper's connection strings), so the test
' classes run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' The rules the student reports rest on.
Public Class RulesTests

    ''' <summary>
    ''' Builds a bare Report whose single section, named "detail", holds the given boxes, so helpers
    ''' that search a report's items by name reach them without a full report class.
    ''' </summary>
    Private Shared Function Relatorio(ParamArray caixas As TextBox()) As Report
        Dim rel As New Report()
        Dim detail As New DetailSection With {.Name = "detail"}
        detail.Items.AddRange(caixas)
        rel.Items.Add(detail)
        Return rel
    End Function

    <Fact>
    Public Sub DecreaseFontSizeShrinksOnlyValuesAtOrPastTheStartLength()
        ' "FJ12" has four characters and "F1" two, so one value sits past the start length of 3
        ' given below and the other short of it; both start at 8 points.
        Dim longo As New TextBox With {.Name = "txtAbcenses1", .Value = "FJ12"}
        Dim curto As New TextBox With {.Name = "txtAbcenses2", .Value = "F1"}
        For Each caixa In {longo, curto}
            caixa.Style.Font.Size = Unit.Point(8)
        Next
        Dim rel = Relatorio(longo, curto)
        Dim decrease As New DecreaseFontSize(rel)
        ' With a start length of 3 and a step of 1.5, the four-character value should drop from 8
        ' to 8 − 1.5 = 6.5 points, while the two-character value stays at 8, as the assertions
        ' below expect.
        decrease.AddTextBox("txtAbcenses", 3, 1.5)
        Dim tamanhos As New Dictionary(Of String, Double)
        For Each caixa In {longo, curto}
            ' The size is read off the processing TextBox passed as sender during binding, keyed
            ' by its name, so the check sees the size rendering actually used rather than the
            ' definition's Style set above.
            AddHandler caixa.ItemDataBound, Sub(s, e) tamanhos(DirectCast(s, Processing.TextBox).Name) = DirectCast(s, Processing.TextBox).Style.Font.Size.Value
        Next
        ' Rendering is what raises ItemDataBound; without it the dictionary stays empty and the
        ' indexers below throw KeyNotFoundException.
        TextRendering.Render(rel)
        Assert.Equal(6.5, tamanhos("txtAbcenses1"))
        Assert.Equal(8.0, tamanhos("txtAbcenses2"))
    End Sub

    <Fact>
    Public Sub AN28ShowsTheThirdTermColumnsOnlyInTheThirdTerm()
        ' The same constructor, configuration and row are used for both terms, so only the
        ' third-term flag decides whether the column title and the three values print.
        For Each terceiro In {True, False}
            Dim rel As New AN28(New AN28.Construtor With {.NomeColunaCPECE = "titulo-PECE"}, New AN28.Configuracao(), terceiro)
            rel.AddSource({New AN28.Formula With {.Disc1 = "Português", .CAP = "cap-4", .CPECE = "pece-3", .CF = "cf-17"}})
            Dim texto = TextRendering.Render(rel)
            For Each valor In {"titulo-PECE", "cap-4", "pece-3", "cf-17"}
                ' Equality of the flag with Contains checks both directions at once: each value
                ' must be present in the third term and absent otherwise; the message carries the
                ' whole rendered text for diagnosis.
                Assert.True(terceiro = texto.Contains(valor), valor & If(terceiro, " missing", " shown") & ":" & vbLf & texto)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PautasSemFaltasBlanksTheAbsenceBoxesAndMarksTheTitle()
        ' The absence box holds an expression, and its name begins with txtAbcenses, which sets it
        ' apart from the name and title boxes.
        Dim faltas As New TextBox With {.Name = "txtAbcensesFJ1", .Value = "= Fields.FJ1"}
        Dim nome As New TextBox With {.Name = "txtNome", .Value = "Ana"}
        Dim titulo As New TextBox With {.Name = "txtTitulo", .Value = "PAUTA "}
        Dim rel = Relatorio(faltas, nome, titulo)

        ' Called with True, the helper leaves every box as it was, expression and title alike.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(True, rel, titulo)
        Assert.Equal("= Fields.FJ1", faltas.Value)
        Assert.Equal("PAUTA ", titulo.Value)

        ' Called with False, only the absence box is blanked, the name is kept, and the suffix is
        ' appended to the title: "PAUTA " plus "(sem registo de faltas)" reads with one space
        ' between.
        PautasSemFaltasHelper.CheckAndSetSemFaltas(False, rel, titulo)
        Assert.Equal("", faltas.Value)
        Assert.Equal("Ana", nome.Value)
        Assert.Equal("PAUTA (sem registo de faltas)", titulo.Value)
    End Sub

    <Fact>
    Public Sub EB209jPaletteIsNewOnEveryCallWithItsTwentyColoursInOrder()
        ' Clearing the first palette's colours and then asking again shows that the second call
        ' does not share that Colors collection: it still has 20 entries.
        Dim palette = EB209jHelpers.GetColorPalette()
        palette.Colors.Clear()
        Dim outra = EB209jHelpers.GetColorPalette()
        Assert.Equal(20, outra.Colors.Count)
        ' Only the first and the last entries are compared, against fixed HTML colours converted
        ' by ColorTranslator, which pins the order at both ends.
        Assert.Equal(System.Drawing.ColorTranslator.FromHtml("#2E86AB"), outra.Colors(0))
        Assert.Equal(System.Drawing.ColorTranslator.FromHtml("#355691"), outra.Colors(19))
    End Sub

    <Fact>
    Public Sub EB154PrintsItsFirstRow()
        ' Two rows are added before SetToReport, and both must appear in the text, so the first
        ' row is not lost when the second is added.
        Dim rel As New Relatorios.Alunos.EB154.Relatorio(New Relatorios.Alunos.EB154.Construtor())
        rel.AddSource(New Relatorios.Alunos.EB154.Formula With {.Tipificacao = "«primeira»"})
        rel.AddSource(New Relatorios.Alunos.EB154.Formula With {.Tipificacao = "«segunda»"})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        Assert.Contains("«primeira»", texto)
        Assert.Contains("«segunda»", texto)
    End Sub

    <Fact>
    Public Sub ZeroPrintsAsPlaceholder()
        ' Zero comes back as the "--" placeholder and any other number as its own text.
        Assert.Equal("--", Subreport_P071.VerificaSeEZero(0))
        Assert.Equal("3", Subreport_P071.VerificaSeEZero(3))
        ' EB047 uses a single "-" for zero, unlike the subreport above.
        Assert.Equal("-", Relatorios.Alunos.EB047.Relatorio.GetValue(0))
        ' The comma is replaced before comparing, so the check holds whatever decimal separator
        ' the current culture prints.
        Assert.Equal("2.5", Relatorios.Alunos.EB047.Relatorio.GetValue(2.5).Replace(",", "."))
    End Sub

    ' A day's value goes under the heading of its day, past a column left without a heading.
    <Fact>
    Public Sub EB085ShowsAValueUnderItsDayPastABlankHeading()
        ' No report rows are needed: GetValue only reads the header set below.
        Dim rel As New EB085(New EB085.Construtor())
        ' Dia2 is left empty, so the heading for day 5 ("Qua.5") is the third column, one past a
        ' blank column.
        rel.SetCabecalhoDaTabela(New EB085.CabecalhoDias With {.Dia1 = "Seg.3", .Dia3 = "Qua.5"})
        ' With 5, the number the "Qua.5" heading ends in, the value 2 comes back as "2"; with 9,
        ' which no heading carries, the result is an empty string.
        Assert.Equal("2", EB085.GetValue(rel, 2, 5))
        Assert.Equal("", EB085.GetValue(rel, 2, 9))
    End Sub

    <Fact>
    Public Sub AN06PrintsTheSeventhSubjectTableOnlyWhenAStudentHasItsMarks()
        ' A single formula is reused: first with a name for the seventh subject but no marks for
        ' it, then with a final mark added.
        Dim formula As New Relatorios.Alunos.AN06.Formula()
        formula.ListaDados.Add(New Relatorios.Alunos.AN06.Formula.Dados With {.Nome = "«aluno»", .Disc7 = "«disc7»"})
        ' Without any Disc7 mark the seventh table is left out, so even the subject's name must
        ' not print.
        Dim sem As New Relatorios.Alunos.AN06.Relatorio()
        sem.SetToReport(formula)
        Assert.DoesNotContain("«disc7»", TextRendering.Render(sem))

        formula.ListaDados(0).Disc7_CF = "«cf7»"
        ' A fresh report is built for the second case, so nothing bound by the first report's
        ' SetToReport carries over.
        Dim com As New Relatorios.Alunos.AN06.Relatorio()
        com.SetToReport(formula)
        Dim texto = TextRendering.Render(com)
        Assert.Contains("«disc7»", texto)
        Assert.Contains("«cf7»", texto)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub CEF003PrintsTheModulesOnlyWhenBuiltWithThem(comModulosUFCD As Boolean)
        ' The third constructor argument alone decides whether the module rows print; the module
        ' list is added in both cases.
        Dim rel As New Relatorios.Alunos.CEF003_CertificadoComNotas.Relatorio("CEF003", False, comModulosUFCD)
        rel.AddSource(New Relatorios.Alunos.CEF003_CertificadoComNotas.Formula())
        rel.AddModulos(New List(Of Relatorios.Alunos.CEF003_CertificadoComNotas.Modulo) From {New Relatorios.Alunos.CEF003_CertificadoComNotas.Modulo With {.Numero = "«n1»", .Modulo = "«ufcd»", .Nota = "«14»"}})
        rel.SetToReport()
        ' The test expects adjacent cells of one row to come out joined by " | " in the rendered
        ' text, so the module and its mark must sit side by side.
        Assert.Equal(comModulosUFCD, TextRendering.Render(rel).Contains("«ufcd» | «14»"))
    End Sub

    <Theory>
    <InlineData(False, Nothing, Nothing, "SemSombreadoAte10")>
    <InlineData(True, "14", Nothing, "ComSombreadoMais10")>
    <InlineData(False, "14", "B", "SemSombreadoMais20")>
    Public Sub EB059ShowsTheLayoutThatFitsItsSubjects(comSombreado As Boolean, disc11 As String, disc21 As String, esperado As String)
        ' The eleventh argument is the shading flag; the other flags stay False, so the shading
        ' flag and the subject count pick the layout.
        Dim rel As New EB059("EB059", "2025/2026", "5A", "Escola", "5", "1P", "", "DT", "Prof", "Diretor", comSombreado, False, False, False, False, "Diretor", False, False)
        ' A mark in Disc11 means more than ten subjects and a mark in Disc21 more than twenty; the
        ' three cases map to SemSombreadoAte10, ComSombreadoMais10 and SemSombreadoMais20.
        rel.AddRow(New EB013_interface.Formula.Nota With {.Disc1 = "3", .Disc11 = disc11, .Disc21 = disc21})
        rel.SetToReport()
        Dim cabecalhos = {"SemSombreadoAte10", "SemSombreadoMais10", "ComSombreadoAte10", "ComSombreadoMais10", "SemSombreadoMais20", "ComSombreadoMais20"}
        For Each nome In cabecalhos
            ' Single() also checks that each header name occurs exactly once in the report;
            ' exactly one of the six may be visible.
            Assert.Equal(nome = esperado, rel.Items.Find(nome, True).Single().Visible)
        Next
    End Sub

    <Theory>
    <InlineData(False, False)>
    <InlineData(True, True)>
    Public Sub S003EXPrintsAbsencesOnlyWithoutSemFaltasAndEachStudentOnce(semFaltas As Boolean, comSombreado As Boolean)
        ' The two flags come from the Construtor; the cases pair shading with semFaltas, so one
        ' run has both on and one has both off.
        Dim rel As New S003EX_PF_PFE_PFS_PFES.Relatorio(New S003EX_PF_PFE_PFS_PFES.Construtor With {.SemFaltas = semFaltas, .ComSombreado = comSombreado})
        rel.AddRow(New S003EX_PF_PFE_PFS_PFES.Formula.Dados With {.Nome = "«aluno»", .FJ1 = "«fj1»", .CF1 = "«cf1»"})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        ' Exactly one match of the student's name means the row is not repeated, for example by a
        ' second table when shading is on.
        Assert.Single(Text.RegularExpressions.Regex.Matches(texto, "«aluno»"))
        Assert.Contains("«cf1»", texto)
        Assert.Equal(Not semFaltas, texto.Contains("«fj1»"))
    End Sub

    ' The AN pautas (AN13's layout): a table after the first prints only when the first row's
    ' headers reach its subjects, and a signature only while its Esconde* flag is off.
    <Theory>
    <InlineData(Nothing, True)>
    <InlineData("«disc7»", False)>
    Public Sub AN11PrintsALaterSubjectTableOnlyWithItsSubjectsAndASignatureUnlessHidden(disc7 As String, escondeSecretario As Boolean)
        ' Only the secretary's flag among the four Esconde-style arguments varies, and it is on in
        ' the case without a seventh-subject heading.
        Dim rel As New AN11("AN11", "2025", "10", "Escola", "1P", "A", "", "Secretário", "«secretario»", "«dt»", "DT", "«diretor»", "Diretor", False, False, False, escondeSecretario, "-", "", "", "Pauta")
        rel.AddRow(New AN11.Formula.Nota With {.Nome = "«aluno»", .MAC1 = "«mac1»", .MAC7 = "«mac7»"})
        ' The header row, not the data row, decides the later tables: MAC7 is filled in both cases
        ' but prints only when Disc7doCabecalho is set.
        rel.SetCabecalhoDaTabela(New AN11.Formula.Nota With {.Disc1doCabecalho = "«disc1»", .Disc7doCabecalho = disc7})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        Assert.Contains("«disc1»", texto)
        Assert.Contains("«mac1»", texto)
        Assert.Equal(disc7 IsNot Nothing, texto.Contains("«mac7»"))
        Assert.Equal(Not escondeSecretario, texto.Contains("«secretario»"))
        Assert.Contains("«dt»", texto)
    End Sub

    ' An empty cell of AN11_2025's rows prints the placeholder this report is given, not an AN11's,
    ' and the header fills no cell of the rows.
    <Fact>
    Public Sub AN11_2025PrintsItsOwnPlaceholderInEmptyCellsAndKeepsTheRowsMarks()
        ' Building an AN11 with its own placeholder "«outro»" first shows that AN11_2025 does not
        ' pick up a placeholder from another report instance.
        Dim outra As New AN11("AN11", "", "", "", "", "", "", "", "", "", "", "", "", False, False, False, False, "«outro»", "", "", "")
        ' "«vazio»" is this report's placeholder, the value that should fill the empty second cell
        ' of the row.
        Dim rel As New AN11_2025("AN11_2025", "2025", "10", "Escola", "1P", "A", "", "", "", "", "", "", "", False, False, False, False, "«vazio»", "", "", "Pauta", "MF")
        rel.AddRow(New AN11_2025.Formula.Nota With {.Nome = "«aluno»", .MAC1 = "«mac1»"})
        rel.SetCabecalhoDaTabela(New AN11_2025.Formula.Nota With {.Disc1doCabecalho = "«disc1»"})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        ' MAC2 is never set, so the cell after "«mac1»" is empty and must print this report's
        ' placeholder; the header's "«disc1»" may not fill a row cell.
        Assert.Contains("«mac1» | «vazio»", texto)
        Assert.DoesNotContain("«outro»", texto)
    End Sub

    ' A pauta of a class with no students yet prints its header: the flags of its later subject
    ' tables (aMaisDe#Disciplinas) read no first row then.
    <Theory>
    <InlineData(GetType(AN11))>
    <InlineData(GetType(AN11_2021))>
    <InlineData(GetType(AN11_2025))>
    <InlineData(GetType(AN12))>
    <InlineData(GetType(AN15))>
    <InlineData(GetType(AN15F))>
    <InlineData(GetType(AN16))>
    <InlineData(GetType(AN27))>
    <InlineData(GetType(AN27_2021))>
    <InlineData(GetType(AN27_2025))>
    Public Sub ANPautaWithNoStudentsPrintsItsHeader(tipo As Type)
        ' The constructor with the most parameters is taken, so each listed type is built through
        ' the same path whatever its overloads.
        Dim ctor = tipo.GetConstructors().OrderByDescending(Function(c) c.GetParameters().Length).First()
        ' Every String parameter gets the marker text, and any other parameter gets its type's
        ' default through Activator; strings need the branch because String has no parameterless
        ' constructor.
        Dim rel = DirectCast(ctor.Invoke(ctor.GetParameters().Select(Function(p) If(p.ParameterType Is GetType(String), CObj("«cabecalho»"), Activator.CreateInstance(p.ParameterType))).ToArray()), Report)
        ' The parameterless SetToReport overload is looked up by reflection and called with no row
        ' ever added, so the later-table flags have no first row to read.
        tipo.GetMethod("SetToReport", Type.EmptyTypes).Invoke(rel, Nothing)
        Assert.Contains("«cabecalho»", TextRendering.Render(rel))
    End Sub

    <Fact>
    Public Sub EB216TimetablePrintsEachLesson()
        Dim relatorio As New EB216.RelatorioEB216()
        ' Only Monday and Thursday are filled in the single time slot, so the empty days must not
        ' keep the row from printing.
        relatorio.SetToReport(New EB216.Formula With {.NomeAbrvProfessor = "Ana Lopes", .Horario = New List(Of SubEB216_Horario.DadosHorario) From {
            New SubEB216_Horario.DadosHorario With {.Horas = "08:30 - 09:20", .Disciplina_2feira = "Matemática", .Disciplina_5feira = "Inglês"}}})
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("Ana Lopes", texto)
        Assert.Contains("Matemática", texto)
        Assert.Contains("Inglês", texto)
    End Sub

    ' Each subject of a measure is a plain string, which its cell reads as Fields.Item.
    <Fact>
    Public Sub EB209ePrintsEachSubjectOfAMeasure()
        Dim dados As New EB209e.Dados
        dados.Medidas.Add(New EB209e.Medida("Universais", "Acomodações curriculares", New List(Of String) From {"Matemática", "Inglês"}))
        Dim texto = TextRendering.Render(New EB209e(dados))
        Assert.Contains("Matemática", texto)
        Assert.Contains("Inglês", texto)
    End Sub

    <Fact>
    Public Sub TotalsCountCellsThatAreNoNumberAsZero()
        ' A numeric string parses to its value; the "--" placeholder and Nothing both count as 0,
        ' so totals are not broken by such cells.
        Assert.Equal(12.0, Subreport_TabelaGrafico.TryGetNumber("12"))
        Assert.Equal(0.0, Subreport_TabelaGrafico.TryGetNumber("--"))
        Assert.Equal(0.0, Subreport_TabelaGrafico.TryGetNumber(Nothing))
    End Sub

    <Fact>
    Public Sub GetItemCampoGivesBlankPastTheEndOfTheRow()
        ' Index 1 is the last valid one of a two-item list; index 2 is one past the end, and a
        ' Nothing list gives an empty string too, with no exception.
        Dim campos As New List(Of String) From {"a", "b"}
        Assert.Equal("b", Subreport_TabelaUtilizador.GetItemCampo(campos, 1))
        Assert.Equal("", Subreport_TabelaUtilizador.GetItemCampo(campos, 2))
        Assert.Equal("", Subreport_TabelaUtilizador.GetItemCampo(Nothing, 0))
    End Sub
    ' A 7th-year class of three on the SQL Server stand-in: 001 counts it into report lines, and
    ' the class characterisation report prints them.
    <Fact>
    Public Sub CaraterizacaoTurmasPrintsTheLinesOf001()
        ' A new directory under the temp path for each run keeps the tables of earlier runs out of
        ' this one.
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "caracterizacao-003-" & Guid.NewGuid().ToString("N"))
        ' Builds the connection string for a named catalog inside that directory; the Regular and
        ' Ies items below share the "Regular" catalog.
        Dim cnn = Function(db As String) "Data Source=standin:" & dir & ";Initial Catalog=" & db
        For Each bd In New Dictionary(Of BdItem, String) From {{BdItem.Regular, "Regular"}, {BdItem.Ies, "Regular"}, {BdItem.Misi, "Misi"}, {BdItem.AlunosRegular, "Alunos"}, {BdItem.Ident, "Ident"}}
            ' These connection strings are set on shared static state, which is why parallel test
            ' runs are disabled for the assembly.
            SQL.SetConnectionString(bd.Key, cnn(bd.Value))
        Next
        ' The SQLite item points at a file named Ident.db in the same directory, while the Ident
        ' item itself goes through the catalog string above.
        SQL.SetConnectionString(BdItem.SQLite, "Data Source=" & IO.Path.Combine(dir, "Ident.db"))
        ' Only the persistence table's schema is needed here; nothing is inserted into it.
        SQL.X(BdItem.Ident, "create table _NewModelPersistence (Pk_NewModelPersistence varchar(100) primary key, Model text, CreatedOn datetime, ModifiedOn datetime)")
        ' Lookup tables in the Misi catalog; only nationalities 1 and 2 have rows, and the
        ' remaining tables exist only so that queries against them find the schema.
        For Each comando In {"create table Nacionalidade_MISI (PK_NacionalidadeMISI int, Nacionalidade varchar(50))",
                "insert into Nacionalidade_MISI values (1, 'Portuguesa'), (2, 'Ucraniana')", "create table SituacaoMatricula (PK_SituacaoMatricula int)",
                "create table SituacaoEmprego_MISI (PK_SituacaoEmpregoMISI int, SituacaoEmp varchar(50))",
                "create table FormacaoAcademica_MISI (Pk_FormacaoAcademicaMISI int, FormacaoAcademica varchar(50))", "create table Parentesco_MISI (ID int, Parentesco varchar(50))"}
            SQL.X(BdItem.Misi, comando)
        Next
        ' Three students: one F and two M, and one of them with nationality 2, so the report
        ' should show feminino 1, masculino 2 and ucraniana 1.
        For Each comando In {"create table D_NomeAnoEscolar (PK_NomeAnoEscolar int, NomeAbreviadoParaTurma varchar(10), Designacao varchar(50))",
                "insert into D_NomeAnoEscolar values (7, '7º', '7º ano')",
                "create table I_IdentAluno (PK_IdentAluno int, NumeroProcesso int, SEXO char(1), NASCIMENTO datetime, ID_Nacionalidade int, ID_Nacionalidade_Mae int, ID_Nacionalidade_Pai int, ID_SituacaoEmp_Pai int, ID_SituacaoEmp_Mae int, Codigo_Nivel_Pai int, Codigo_Nivel_Mae int, DataNascimento_Pai datetime, DataNascimento_Mae datetime)",
                "insert into I_IdentAluno (PK_IdentAluno, NumeroProcesso, SEXO, NASCIMENTO, ID_Nacionalidade) values (1, 101, 'F', '2010-09-16', 1), (2, 102, 'M', '2010-01-10', 2), (3, 103, 'M', '2011-03-01', 1)",
                "create table D_EncarregadoEducacao (Pk_EncarregadoEducacao int, Tipo int, DataNascimento datetime, FK_Nacionalidade int, FK_SituacaoEmprego int, FK_FormacaoProfissional int)",
                "create table D_PercursoEscolarAluno (FK_Aluno int, FK_AnoEscolar int, AnoLectivo int)"}
            SQL.X(BdItem.AlunosRegular, comando)
        Next
        ' Class 10 of year 2023 belongs to school year 7, which matches the row of
        ' D_NomeAnoEscolar; each of the three enrolments links one student to that class.
        For Each comando In {"create table M_Turma (PK_Turma int, AnoLectivo int, FK_Ano int)", "insert into M_Turma values (10, 2023, 7)",
                "create table M_Matricula (PK_Matricula int, FK_Turma int, FK_Aluno int, Fk_Nivel int, EscalaoAse varchar(10), AlunoComNEE int, Fk_EncarregadoEducacao int, FK_SituacaoDaMatricula int, TemComputador int, TemInternet int, AlunoComEnsinoArticulado int)",
                "insert into M_Matricula values (1001, 10, 1, 7, 'A', 1, null, 1, 1, 1, 0), (1002, 10, 2, 7, 'B', 0, null, 1, 0, 0, 1), (1003, 10, 3, 7, null, 0, null, 1, 1, 1, 0)",
                "create table M_LinhaMatricula (PK_LinhaMatricula int, FK_Matricula int, FK_OfertaTurno int, FK_SituacaoMatricula int)",
                "create table M_OfertaTurno (PK_OfertaTurno int, FK_OfertaCurricular int)", "create table M_OfertaCurricular (PK_OfertaCurricular int, FK_Turma int, FK_MatrizCurricular int)",
                "create table C_MatrizCurricular (PK_MatrizCurricular int, FK_Disciplina int, FK_GrupoOpcaoDisciplinar int)", "create table C_Disciplina (PK_Disciplina int, NomeExtenso varchar(100))",
                "create table M_AdicaoCurriculoAluno (FK_Matricula int)", "create table M_Exame (FK_Matricula int, FK_Disciplina int, NotaFinal varchar(20))"}
            ' Each statement runs against the Regular catalog, the same one later passed three
            ' times to CaraterizacaoTurma.
            SQL.X(BdItem.Regular, comando)
        Next
        ' The process numbers 101 to 103 and the year 2023 match the rows inserted above; the
        ' three Regular arguments all use the same catalog.
        Dim turma As New CaraterizacaoTurma(cnn("Ident"), cnn("Misi"), cnn("Regular"), cnn("Regular"), cnn("Regular"), {101, 102, 103}, 2023, TipoDeEnsino.Regular, "994DE5B7-023B-4505-A3C0-F2693879F9C9")

        Dim layout As New RelatorioCaraterizacaoTurmas.LayoutReport With {.Escola = "Escola de Teste", .Turma = "7ºA", .AnoLetivo = "2023/2024", .Morada = "Rua da Escola, 1", .NomeRelatorio = "EB156"}
        ' GetLines turns the class into report lines, and GerarRelatorio lays them out; the
        ' layout's footer and page are applied to that report afterwards.
        Dim rel = New RelatorioCaraterizacaoTurmas.AdicionarItemCaraterizacao().GerarRelatorio(turma.GetLines(), False)
        ' The footer first, as LayoutRepor's doc asks: with no contacts given it still prints.
        layout.LayoutRodape(rel, layout)
        ' LayoutRepor returns bytes, which are decoded as UTF-8 so that accented labels such as
        ' "Género" compare as text.
        Dim texto = Text.Encoding.UTF8.GetString(layout.LayoutRepor(rel, layout))
        ' "Total 3" and the gender counts come straight from the three inserted students; "Média"
        ' shows that an average row printed as well.
        For Each esperado In {"Dados dos Alunos", "Género", "masculino 2", "feminino 1", "Total 3", "ucraniana 1", "Média", "Escola de Teste", "Rua da Escola, 1", "EB156"}
            Assert.Contains(esperado, texto)
        Next
        ' Every header and footer box ends within the portrait page's 190 mm printable width.
        For Each item In rel.Items.OfType(Of PageSection)().SelectMany(Function(s) s.Items.OfType(Of ReportItem)())
            ' The tolerance of 0.001 mm absorbs rounding when converting units; the message
            ' reports the offending right edge and, for a text box, its value.
            Assert.True(item.Bounds.Right.To(UnitType.Mm).Value <= 190.001, item.Bounds.Right.ToString() & " " & CStr(TryCast(item, TextBox)?.Value))
        Next
        ' Each section adds the detail to the report again: it is still one item and prints once.
        Assert.Equal(texto.IndexOf("masculino 2"), texto.LastIndexOf("masculino 2"))
    End Sub

    ' onNextPage:=True breaks the page before the group footer that holds the questionnaire.
    <Fact>
    Public Sub EBBM00QuestionnaireOnNextPageStartsItsGroupFooterOnANewPage()
        ' A single question in one section is enough to give the questionnaire subreport content
        ' to render.
        Dim dados As New List(Of SubQuestionarios_Perguntas.Formula) From {New SubQuestionarios_Perguntas.Formula With {.SeccaoPergunta = "Transporte", .Pergunta = "Vem de transporte escolar?"}}
        Dim a As New EBBM00(), b As New EBBM00_1px(), c As New EBBM00_Tabelas()
        ' Each variant names the questionnaire through its own enum member; the final True
        ' argument is what asks for the next page.
        a.SetSubReportQuestionario(dados, EBBM00.Formula.ReportEnum.Questionarios, True)
        b.SetSubReportQuestionario(dados, EBBM00_1px.Formula.ReportEnum.SubReportQuestionario, True)
        c.SetSubReportQuestionario(dados, EBBM00_Tabelas.Formula.ReportEnum.Questionario, True)
        For Each relatorio As Report In {a, b, c}
            Dim questionario = relatorio.Items.Find("SubReportQuestionario", True).Single()
            ' DirectCast throws unless the subreport sits directly in a group footer, so the check
            ' covers both its placement and the break before it.
            Assert.Equal(PageBreak.Before, DirectCast(questionario.Parent, GroupFooterSection).PageBreak)
            Assert.Contains("Vem de transporte escolar?", TextRendering.Render(relatorio))
        Next
    End Sub

    ' SetFormula clears the next year (AnoSeguinte) unless MostraAnoTurma, so it prints only then;
    ' AE017's schools of a change of school print only when MudarDeEscola.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub AE017AndAN19PrintTheNextYearOnlyWhenMostraAnoTurmaAndAE017TheSchoolsOnlyWhenMudarDeEscola(mostra As Boolean)
        ' The school name is shared static data, set here so that the report headers bind to a
        ' known value.
        Global.Relatorios.Common.DadosComuns.Escola.Nome = "Escola Básica de Teste"
        Dim ae017 As New AE017(), an19 As New AN19()
        ' One flag drives both MostraAnoTurma and MudarDeEscola, so both the next year and the
        ' school print together or not at all.
        ae017.SetFormula(New AE017.Formula With {.AnoSeguinte = "[8.º ano]", .MostraAnoTurma = mostra, .NomeEscola1 = "[escola]", .MudarDeEscola = mostra}, False)
        an19.SetFormula(New AN19.Formula With {.AnoSeguinte = "[8.º ano]", .MostraAnoTurma = mostra}, False)
        For Each relatorio As Report In {ae017, an19}
            Assert.Equal(mostra, TextRendering.Render(relatorio).Contains("[8.º ano]"))
        Next
        ' The school of the change appears only in AE017; AN19's formula has no such field.
        Assert.Equal(mostra, TextRendering.Render(ae017).Contains("[escola]"))
    End Sub

    ' EB007 marks the pupil's answer to a change of school: Sim when MudarDeEscola, Não otherwise.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub EB007MarksTheAnswerToAChangeOfSchool(mudar As Boolean)
        ' Only MudarDeEscola is set; the check reads the checkboxes' values right after
        ' SetFormula, without rendering.
        Dim rel As New EB007()
        rel.SetFormula(New EB007.Formula With {.MudarDeEscola = mudar})
        ' Value is compared as Object, so the Boolean is boxed with CObj; Cast throws if the item
        ' found is not a CheckBox.
        Assert.Equal(CObj(mudar), rel.Items.Find("chkMudarEscola_Sim", True).Cast(Of CheckBox)().Single().Value)
        Assert.Equal(CObj(Not mudar), rel.Items.Find("chkMudarEscola_Nao", True).Cast(Of CheckBox)().Single().Value)
    End Sub

    ' AN22's form prints the mother's employment status, as it prints the father's.
    <Fact>
    Public Sub AN22PrintsTheMothersEmploymentStatus()
        ' Both statuses are given through the Construtor alone, with no rows, and each must reach
        ' the printed form.
        Dim rel As New AN22.Relatorio(New AN22.Construtor With {.SituacaoEmpregoPai = "«pai»", .SituacaoEmpregoMae = "«mae»"})
        Dim texto = TextRendering.Render(rel)
        Assert.Contains("«pai»", texto)
        Assert.Contains("«mae»", texto)
    End Sub

    ' Every CEF002 diploma of a class prints the school's name, not only the first.
    <Fact>
    Public Sub CEF002PrintsTheSchoolOnEveryDiploma()
        ' Shared school name, which each diploma must repeat.
        Global.Relatorios.Common.DadosComuns.Escola.Nome = "Escola Básica de Teste"
        Dim rel As New CEF002.Relatorio(New CEF002.Construtor())
        rel.AddSource({New CEF002.Formula With {.NomeAluno = "«ana»"}, New CEF002.Formula With {.NomeAluno = "«rui»"}})
        rel.SetToReport()
        Dim texto = TextRendering.Render(rel)
        ' Two diplomas must give exactly two occurrences; a count of 1 would mean that only the
        ' first diploma received the name.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(texto, "Escola Básica de Teste").Count)
    End Sub

    ' Every text of the enrolment form prints, once: EBBM00 through SetFormula (which joins the phone
    ' contacts), its siblings, which have no SetFormula, from the form their host sets as DataSource.
    <Theory>
    <InlineData(GetType(EBBM00))>
    <InlineData(GetType(EBBM00_1px))>
    <InlineData(GetType(EBBM00_Tabelas))>
    Public Sub EBBM00PrintsEveryTextFieldOfTheEnrolmentForm(tipo As Type)
        ' Each variant is built without arguments, and its nested Formula type is created by
        ' reflection the same way.
        Dim relatorio = DirectCast(Activator.CreateInstance(tipo), Report)
        Dim form = Activator.CreateInstance(tipo.GetNestedType("Formula"))
        Dim juntaContactos = tipo Is GetType(EBBM00)
        ' For EBBM00 the ContactoTelefonico properties are left out, because its SetFormula joins
        ' them into one text, so their markers would not appear one by one.
        Dim campos = form.GetType().GetProperties().Where(Function(p) p.PropertyType Is GetType(String) AndAlso Not (juntaContactos AndAlso p.Name.StartsWith("ContactoTelefonico"))).ToList()
        For Each campo In campos
            ' Each field holds its own bracketed name, which makes every field's output unique and
            ' traceable in the rendered text.
            campo.SetValue(form, "[" & campo.Name & "]")
        Next
        ' MostraAnoTurma is forced on so the year and class fields print too and count among the
        ' fields checked.
        form.GetType().GetProperty("MostraAnoTurma").SetValue(form, True)
        Dim imprime = Function(mostraLE As Boolean)
                          form.GetType().GetProperty("mostraLE").SetValue(form, mostraLE)
                          ' EBBM00 goes through SetFormula; its siblings take the form directly as
                          ' DataSource, as their host does.
                          If juntaContactos Then DirectCast(relatorio, EBBM00).SetFormula(DirectCast(form, EBBM00.Formula), False) Else relatorio.DataSource = form
                          Return TextRendering.Render(relatorio)
                      End Function
        Dim texto = imprime(True)
        ' Splitting on a marker gives exactly 2 parts only when that marker occurs once, so the
        ' list names every field printed zero times or more than once.
        Assert.Empty(campos.Where(Function(c) texto.Split({"[" & c.Name & "]"}, StringSplitOptions.None).Length <> 2).Select(Function(c) c.Name))
        ' The first foreign language shows only when mostraLE.
        Assert.DoesNotContain("[LEI]", imprime(False))
    End Sub

    <Fact>
    Public Sub OficioAlunosPrintsTheLetterWithTheTextHeaderWhenNoImageIsGiven()
        ' No image is given, so the letter has to fall back on the text header panel.
        Dim ods As New RelatorioOficioAlunos.ODS With {.NomeEscola = "Escola de Teste", .Assunto = "Faltas", .NomeAluno = "Rui Sousa", .Entidade = "Junta de Freguesia", .NossaReferencia = "42/2024", .DestinatarioEEouOutro = True}
        ' lv builds the letter from the ODS with the given font name; the panel must already be
        ' visible before rendering.
        Dim relatorio = New RelatorioOficioAlunos.ODS.Imprime().lv(ods, "Arial")
        Assert.True(relatorio.pnlCabecalho.Visible)
        Dim texto = TextRendering.Render(relatorio)
        For Each esperado In {"Escola de Teste", "Faltas", "Ofício relativo ao aluno Rui Sousa", "Junta de Freguesia", "42/2024"}
            Assert.Contains(esperado, texto)
        Next
    End Sub
    ''' <summary>
    ''' One slot with a Monday lesson and a Saturday lesson, so the Saturday column's presence can
    ''' be told apart from the weekday columns.
    ''' </summary>
    Private Shared Function HorarioEB067() As EB067_HLT_PR.Formula
        Dim item As New EB067_HLT_PR.Formula
        item.Horario.Add(New EB067_HLT_PR.Formula.DiaHorario With {.Horas = "08:30 - 09:20", .Disciplina_2feira = "Matemática", .Disciplina_sabado = "Educação Física"})
        Return item
    End Function

    <Theory>
    <InlineData(EB067_HLT.TipoRelatorio.ComSabado, True)>
    <InlineData(EB067_HLT.TipoRelatorio.SemSabado, False)>
    Public Sub EB067PrintsSaturdayOnlyInTheWeekWithSaturday(tp As EB067_HLT.TipoRelatorio, comSabado As Boolean)
        Dim relatorio As New EB067_HLT()
        ' The report type alone decides the Saturday column; the same timetable is passed in both
        ' cases.
        relatorio.SetToReport(tp, HorarioEB067())
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("Matemática", texto)
        Assert.Equal(comSabado, texto.Contains("Educação Física"))
    End Sub

    <Theory>
    <InlineData(EB067_HLT_PR.Formula.TipoRelatorio.semHoraSemSabado, False, True, False)>
    <InlineData(EB067_HLT_PR.Formula.TipoRelatorio.comHoraComSabado, True, True, True)>
    <InlineData(EB067_HLT_PR.Formula.TipoRelatorio.semHoraSemSabado, True, False, False)>
    Public Sub SubreportEB067PrintsTheHoursOnlyWithHoursAndTheTimetableOnlyForATypeOfThatPair(tp As EB067_HLT_PR.Formula.TipoRelatorio, comHoras As Boolean, horario As Boolean, horas As Boolean)
        ' The subreport takes EB205's Construtor and a title; it is rendered on its own, without a
        ' host report.
        Dim relatorio As New Subreport_EB067(New EB205_PlanoTurma.Construtor(), "Horário")
        ' The type and the hours flag must agree: semHoraSemSabado without hours prints the
        ' lessons without hours, comHoraComSabado with hours prints both, and semHoraSemSabado
        ' with hours prints neither.
        relatorio.SetToReport(tp, comHoras, HorarioEB067())
        Dim texto = TextRendering.Render(relatorio)
        Assert.Equal(horario, texto.Contains("Matemática"))
        Assert.Equal(horas, texto.Contains("08:30 - 09:20"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub EB031PrintsTheRowsAbsencesOnlyWhenThePautaHasThem(comFaltas As Boolean)
        ' The last argument says whether the pauta has absences; the final mark must print either
        ' way.
        Dim relatorio As New EB031("EB031", "2024/2025", "7", "Escola", "1.º Período", "A", "", "", "", "", "", "", "", False, False, False, False, False, False, "-", "", "", comFaltas)
        ' The row fills justified absences, unjustified absences and the final mark of subject 1,
        ' so each can be checked on its own.
        relatorio.AddRow(New EB031.Formula.Nota With {.Nome = "Ana", .FJ1 = "«FJ»", .FI1 = "«FI»", .CF1 = "«CF»"})
        relatorio.SetToReport()
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("«CF»", texto)
        Assert.Equal(comFaltas, texto.Contains("«FJ»"))
        Assert.Equal(comFaltas, texto.Contains("«FI»"))
    End Sub

    <Theory>
    <InlineData(False, False, False)>
    <InlineData(True, False, True)>
    <InlineData(False, True, False)>
    Public Sub EB031PrintsOnlyTheSignaturesItsConstructorDoesNotHide(escondeDiretor As Boolean, escondeDT As Boolean, escondeSecretario As Boolean)
        ' The three Esconde flags are the arguments just before the "-" placeholder; the cases
        ' hide none, the director and secretary together, and the class director alone.
        Dim relatorio As New EB031("EB031", "2024/2025", "7", "Escola", "1.º Período", "A", "", "Chefe", "«Secretário»", "«DT»", "DT", "Diretor", "«Diretor»", False, False, False, escondeDiretor, escondeDT, escondeSecretario, "-", "", "", True)
        ' No row is added: the signature block prints from the constructor's values alone.
        relatorio.SetToReport()
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("2024/2025", texto)
        Assert.Equal(Not escondeDiretor, texto.Contains("«Diretor»"))
        Assert.Equal(Not escondeDT, texto.Contains("«DT»"))
        Assert.Equal(Not escondeSecretario, texto.Contains("«Secretário»"))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub S01aPrintsTheComponentColumnOnlyWhenAsked(comComponente As Boolean)
        ' The component column is asked for through the formula's ComColunaComponente, not through
        ' the constructor.
        Dim relatorio As New Relatorios.Alunos.S01a.Relatorio(False)
        Dim item As New Relatorios.Alunos.S01a.Formula With {.ComColunaComponente = comComponente}
        item.ListaDados.Add(New Relatorios.Alunos.S01a.Formula.Dados With {.Disciplina = "Português", .NotaFinal = "«NF»", .Componente = "«Geral»"})
        relatorio.SetToReport(item)
        Dim texto = TextRendering.Render(relatorio)
        ' The final mark prints exactly once whether or not the extra column is there.
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(texto, "«NF»").Count)
        Assert.Equal(comComponente, texto.Contains("«Geral»"))
    End Sub

    <Theory>
    <InlineData("", False)>
    <InlineData("10", True)>
    Public Sub S22PrintsTheTenthToTwelfthYearsOnlyWhenTheStudentHasATenth(ano10 As String, mostra As Boolean)
        Dim relatorio As New Relatorios.Alunos.S22.Relatorio()
        ' An empty ano10_Ano hides the tenth to twelfth years, so only "10" lets the tenth-year
        ' mark print.
        Dim item As New Relatorios.Alunos.S22.Formula With {.ano4_Ano = "4", .ano10_Ano = ano10}
        item.Dados_.Add(New Relatorios.Alunos.S22.Formula.Dados With {.Disciplina = "Português", .Ano1_CFD = "«CFD1»", .Ano10_CFD = "«CFD10»"})
        relatorio.SetToReport(item)
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("«CFD1»", texto)
        Assert.Equal(mostra, texto.Contains("«CFD10»"))
    End Sub

    <Theory>
    <InlineData("", False)>
    <InlineData("7", True)>
    Public Sub S23aPrintsTheThirdYearsExamsTheFourthToSixthYearsWithASixthAndTheSeventhOnlyWithASeventh(ano7 As String, mostra As Boolean)
        Dim relatorio As New Relatorios.Alunos.S23a.Relatorio()
        ' The fourth and sixth years are always given; only the seventh year's label varies, which
        ' decides the seventh-year column.
        Dim item As New Relatorios.Alunos.S23a.Formula With {.Ano4_Ano = "4", .Ano6_Ano = "6", .Ano7_Ano = ano7}
        ' One subject with a third-year exam, a sixth-year final mark and a seventh-year mark, so
        ' each block is checked separately.
        item.Disciplinas.Add(New Relatorios.Alunos.S23a.Formula.Disciplina With {.Disciplina = "Português", .Ano3_1f = "«E3»", .Ano6_cfd = "«CFD6»", .Ano7_1p = "«P7»"})
        relatorio.SetToReport(item)
        Dim texto = TextRendering.Render(relatorio)
        Assert.Contains("«E3»", texto)
        Assert.Contains("«CFD6»", texto)
        Assert.Equal(mostra, texto.Contains("«P7»"))
    End Sub

    ' A stored text of the EB008 form that begins with the expression sign prints as it is, not
    ' evaluated.
    <Theory>
    <InlineData(GetType(EB008.Relatorio))>
    <InlineData(GetType(EB008GarbeVex.Relatorio))>
    <InlineData(GetType(EB008SELSATEC.Relatorio))>
    Public Sub EB008PrintsAStoredTextThatBeginsWithTheExpressionSignAsItIs(tipo As Type)
        ' Each of the three variants is created without arguments and used through the shared
        ' interface, which takes the Construtor.
        Dim relatorio = DirectCast(Activator.CreateInstance(tipo), IRelatoriosEB008)
        ' The name holds text shaped like an expression that reads the NIF field, and the NIF
        ' holds its own marker.
        relatorio.SetConstrutor(New EB008.Construtor With {.Nome = "=Fields.NIF", .NIF = "«nif»"})
        Dim texto = TextRendering.Render(DirectCast(relatorio, Report))
        Assert.Contains("=Fields.NIF", texto)
        ' Exactly one "«nif»" means the name was printed as literal text; had it been evaluated,
        ' the NIF would have printed a second time in its place.
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(texto, "«nif»").Count)
    End Sub
End Class
