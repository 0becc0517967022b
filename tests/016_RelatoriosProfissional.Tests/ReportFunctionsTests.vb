Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Relatorios.Profissional

''' <summary>
''' The shared functions that report expressions call, and rules a report applies to its data.
''' </summary>
Public Class ReportFunctionsTests

    <Fact>
    Public Sub Counts_and_figures_print_their_placeholders()
        ' The caller's culture is saved here and restored in Finally, so the invariant culture set
        ' for these checks does not leak into other tests on this thread.
        Dim culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            ' Zero prints as "-", and any other count prints as its plain digits.
            Assert.Equal("-", P71b.VerificaSeEZero(0))
            Assert.Equal("7", P71b.VerificaSeEZero(7))
            ' Rounded up, two decimals, decimal comma.
            Assert.Equal("3,00", P26.VerificaDados(2.1))
            ' TemDados blanks a zero, where VerificaDados on the same report prints a rounded
            ' figure.
            Assert.Equal("", P26.TemDados(0))
            ' 2.2 gives "3", so P29 rounds up to a whole number rather than to the nearest one.
            Assert.Equal("3", P29.VerificaDados(2.2))
            ' For P16 a zero figure prints as "--".
            Assert.Equal("--", P16.DblToString(0))
            ' The turno value "-1" prints as blank, and any other value prints as it stands.
            Assert.Equal("", P07_Professores_Turma.VerificaValorTurno("-1"))
            Assert.Equal("T2", P07_Professores_Turma.VerificaValorTurno("T2"))
            ' A class with no training volume yet has a rate of 0, as the overall total does.
            Assert.Equal("0.0", (New P43.Formula() With {.Total = 3}).percentag_faltas)
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub GetWatermark_gives_an_image_for_the_first_middle_and_last_pages()
        ' Pages 1, 2 and 3 of a 3-page report cover the first, middle and last cases, and each of
        ' the two reports must return an image for all three.
        For Each page In {1, 2, 3}
            Assert.NotNull(P019.GetWatermark(page, 3))
            Assert.NotNull(P019b.Relatorio.GetWatermark(page, 3))
        Next
    End Sub

    <Fact>
    Public Sub P110_2022_hides_absences_when_asked()
        ' GetValor is Shared, yet its result depends on the Boolean passed to the constructor. The
        ' shared state follows the most recently built report until a report is rendered.
        Dim rpt As New P110_2022(New P110_2022.Construtor(), False)
        Assert.Equal("", P110_2022.GetValor("4"))
        Dim comFaltas As New P110_2022(New P110_2022.Construtor(), True)
        ' Building a report with True switches the shared GetValor to print the absence count.
        Assert.Equal("4", P110_2022.GetValor("4"))
        ' The first report, rendered after the second was built, keeps its own setting.
        Telerik.Reporting.TextRendering.Render(rpt)
        Assert.Equal("", P110_2022.GetValor("4"))
        ' The UFCD variant follows the same rule: of two reports built, the one rendered decides
        ' what GetValor returns.
        Dim ufcd As New P110_2022_UFCD(New P110_2022_UFCD.Construtor(), False)
        Dim ufcdComFaltas As New P110_2022_UFCD(New P110_2022_UFCD.Construtor(), True)
        Telerik.Reporting.TextRendering.Render(ufcd)
        Assert.Equal("", P110_2022_UFCD.GetValor("4"))
    End Sub

    <Fact>
    Public Sub P110_2022_has_a_body_column_under_each_header_column()
        Dim rpt As New P110_2022(New P110_2022.Construtor(), True)
        Dim folhas = 0
        ' The column groups are walked level by level, and the groups with no children are counted
        ' as leaves. With top groups A and B, where B has child C, the leaves are A and C, so two
        ' body columns are expected.
        Dim nivel = rpt.Table2.ColumnGroups.ToList()
        Do While nivel.Count > 0
            folhas += nivel.Where(Function(g) g.ChildGroups.Count = 0).Count()
            nivel = nivel.SelectMany(Function(g) g.ChildGroups).ToList()
        Loop
        Assert.Equal(folhas, rpt.Table2.Body.Columns.Count)
    End Sub

    <Fact>
    Public Sub P078b_keeps_the_final_course_grade_under_the_decree_law()
        ' Giving a final course grade under the decree law makes the report's source show grades
        ' without physical education.
        Dim rpt As New P078b(New P078b.Construtor() With {.NotaFinalCursoDecLei139 = "15"}, False)
        Assert.True(rpt.Source.MostraSemEducFisica)
    End Sub

    <Fact>
    Public Sub P71_totals_justified_and_unjustified_absences_apart()
        Dim form As New P71.Formula()
        ' T_FJ adds the FJ fields, 2 + 1 = 3. T_FT adds the FT fields, 5 + 1 = 6, so FI is counted
        ' in neither total.
        form.ListaDados.Add(New P71.Formula.Dados() With {.FJ_1 = 2, .FI_1 = 3, .FT_1 = 5, .FJ_30 = 1, .FT_30 = 1})
        Assert.Equal(3, form.T_FJ)
        Assert.Equal(6, form.T_FT)
    End Sub

    <Fact>
    Public Sub P108_puts_the_enquadramento_line_third_in_the_guardian_table()
        Dim rpt As New P108(New P108.Construtor() With {.NomeMod = "P108"})
        Dim form As New P108.Formula() With {.NomeEE = "Maria", .ParentescoEE = "Mãe", .ResidenciaEE = "Rua A", .EnquadramentoEE = "Pai/Mãe", .MostraEnquadramento = True}
        rpt.SetToReport(form)
        Dim text = Telerik.Reporting.TextRendering.Render(rpt)
        ' The positions of the values in the rendered text give the row order: parentesco first,
        ' then the Enquadramento label, then the residence.
        Dim parentesco = text.IndexOf("Mãe")
        Dim enquadramento = text.IndexOf("Enquadramento *")
        Dim residencia = text.IndexOf("Rua A")
        Assert.True(parentesco >= 0 AndAlso parentesco < enquadramento AndAlso enquadramento < residencia, text)
    End Sub

    <Fact>
    Public Sub P73_prints_every_hour_and_lesson_column_and_their_totals()
        ' Each column calls one of P73's functions on a field of the row (the detail) or on its sum
        ' over the rows (the totals line); it is worked out here as the renderer would.
        Dim rows = {New P73.Formula() With {.Aluno = "Ana"}, New P73.Formula() With {.Aluno = "Rui"}}
        ' Every Double property gets a distinct value: field i holds i + 1 in the first row and i
        ' + 101 in the second. Field 0, for example, sums to 1 + 101 = 102, so each printed number
        ' points back to exactly one field.
        Dim campos = GetType(P73.Formula).GetProperties().Where(Function(p) p.PropertyType Is GetType(Double)).ToList()
        For i = 0 To campos.Count - 1
            campos(i).SetValue(rows(0), i + 1.0)
            campos(i).SetValue(rows(1), i + 101.0)
        Next
        Dim rpt As New P73(New P73.Construtor())
        rpt.AddSource(rows)
        ' The pattern accepts "=F(Fields.X)" and "=F(Sum(Fields.X))". Group 1 is the function
        ' name, group 2 is the optional Sum, and group 3 is the field name.
        Dim expressao As New Regex("^=\s*(\w+)\((Sum\()?Fields\.(\w+)\)?\)$")
        ' Each matching textbox's function is called by reflection with the field summed over the
        ' given rows. For a single detail row that sum is just the row's value. The results are
        ' sorted so the textboxes' order in the section does not matter.
        Dim imprime = Function(seccao As Telerik.Reporting.ReportSectionBase, dados As IEnumerable(Of P73.Formula))
                          Return seccao.Items.OfType(Of Telerik.Reporting.TextBox)().Select(Function(t) expressao.Match(t.Value)).Where(Function(m) m.Success).
                              Select(Function(m)
                                         Dim campo = GetType(P73.Formula).GetProperty(m.Groups(3).Value)
                                         Assert.True(campo IsNot Nothing, "P73.Formula lacks " & m.Groups(3).Value)
                                         Return Double.Parse(CStr(GetType(P73).GetMethod(m.Groups(1).Value).Invoke(Nothing, {dados.Sum(Function(r) CDbl(campo.GetValue(r)))})))
                                     End Function).OrderBy(Function(x) x)
                      End Function
        ' The comparison with every Double field requires each such field to be printed exactly
        ' once per row, through a function that returns its number unchanged.
        For Each row In CType(rpt.DataSource, IEnumerable(Of P73.Formula))
            Assert.Equal(campos.Select(Function(p) CDbl(p.GetValue(row))).OrderBy(Function(x) x), imprime(rpt.detail, {row}))
        Next
        ' The totals line is checked the same way, against each field's sum over both rows.
        Assert.Equal(campos.Select(Function(p) rows.Sum(Function(r) CDbl(p.GetValue(r)))).OrderBy(Function(x) x), imprime(rpt.groupFooterSection, rows))
    End Sub

    <Fact>
    Public Sub P112_shows_each_students_absence_percentage()
        Dim rpt As New P112.Relatorio(New P112.Relatorio.Construtor())
        ' Only the first subject's percentage is set, and 87 must reach the rendered text.
        rpt.AddRow(New P112.Relatorio.Formula.FaltasModulosAluno() With {.Nome = "Ana", .PercentagemFaltas_Disc1 = 87})
        rpt.SetToReport()
        Dim text = Telerik.Reporting.TextRendering.Render(rpt)
        Assert.Contains("87", text)
        Assert.DoesNotContain("9.99", text)
    End Sub

    <Fact>
    Public Sub P172_shows_each_rows_share_of_the_hours_with_its_decimals()
        Dim culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            Dim dados As New P172.Formula()
            ' Worked shares: H1 totals 3 + 5 = 8, so the rows print 37.5 and 62.5. BL1 totals 1 +
            ' 2 = 3, so they print 33.33 and 66.67, with two decimals only where the value needs
            ' them.
            dados.Tabela.Add(New P172.Formula.Dados() With {.Formador = "Ana", .H1 = 3, .BL1 = 1})
            dados.Tabela.Add(New P172.Formula.Dados() With {.Formador = "Rui", .H1 = 5, .BL1 = 2})
            Dim text = Telerik.Reporting.TextRendering.Render(New P172(dados))
            For Each share In {"37.5", "62.5", "33.33", "66.67"}
                Assert.True(text.Contains(share), text)
            Next
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub P36b_shows_each_years_figures_in_their_own_column()
        ' Each cell calls VerificaDados on a field of the row; it is worked out here as the renderer would.
        Dim row As New P36b.Formula()
        ' Each property whose name contains "Ano" holds its own name. The regex then reads the
        ' rendered expressions back to their fields, and VerificaDados must return those values
        ' unchanged.
        Dim campos = GetType(P36b.Formula).GetProperties().Where(Function(p) p.Name.Contains("Ano")).ToList()
        campos.ForEach(Sub(p) p.SetValue(row, p.Name))
        Dim rpt As New P36b(New P36b.Construtor())
        rpt.AddSource({row})
        Dim mostrados = Regex.Matches(Telerik.Reporting.TextRendering.Render(rpt), "VerificaDados\(Fields\.(\w+Ano\d)\)").Cast(Of Match)().
            Select(Function(m) P36b.VerificaDados(CStr(GetType(P36b.Formula).GetProperty(m.Groups(1).Value).GetValue(row))))
        Assert.Equal(campos.Select(Function(p) p.Name).OrderBy(Function(x) x), mostrados.OrderBy(Function(x) x))
    End Sub

    <Fact>
    Public Sub P020_prints_the_birth_date_as_day_month_year_whatever_the_culture()
        Dim culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            ' Under the invariant culture a default date format would put the month first; the
            ' report must still print 25 March 2004 as 25/03/2004.
            Dim rpt As New P020(New P020.Construtor() With {.NomeAluno = "Ana", .DataNascimento = New DateTime(2004, 3, 25)}, New P020.Configuracao())
            Assert.Contains("nascido em 25/03/2004,", Telerik.Reporting.TextRendering.Render(rpt))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

End Class
