Imports Relatorios.Common
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Public Class UtilsTests

    ''' <summary>
    ''' Destino inherits Origem, so every source property has a same-named one on the target; Extra
    ''' exists only on the target.
    ''' </summary>
    Public Class Origem
        Public Property Nome As String
        Public Property Idade As Integer
        Public Property Turma As String
    End Class

    Public Class Destino
        Inherits Origem
        Public Property Extra As String
    End Class

    <Fact>
    Public Sub FillPropertiesValues_CopiesSetValuesToEveryItemAndSkipsListedOnes()
        Dim para = {New Destino With {.Turma = "7A", .Extra = "x"}, New Destino With {.Turma = "7B"}}
        ' Nome is copied to both targets. Turma is Nothing on the source, so the preset 7A and 7B
        ' stay. Idade 0 matches the (Integer, 0) skip pair, so it is not copied.
        Utils.FillPropertiesValues(New Origem With {.Nome = "Ana", .Idade = 0}, para, {Tuple.Create(GetType(Integer), CObj(0))})
        Assert.All(para, Sub(d) Assert.Equal("Ana", d.Nome))
        ' Nothing is never copied, and the skipped zero leaves the target as it was.
        Assert.Equal({"7A", "7B"}, para.Select(Function(d) d.Turma))
        para(0).Idade = 5
        ' With Idade preset to 5, a single skip pair works like the array form and the 5 survives;
        ' with no skip pairs, as on the next call, the zero overwrites it.
        Utils.FillPropertiesValues(New Origem With {.Idade = 0}, para, Tuple.Create(GetType(Integer), CObj(0)))
        Assert.Equal(5, para(0).Idade)
        Utils.FillPropertiesValues(New Origem With {.Idade = 0}, para)
        Assert.Equal(0, para(0).Idade)
    End Sub

    <Fact>
    Public Sub ReplaceIfZero_ReplacesOnlyAnExactZero()
        ' Only the exact text "0" is replaced, by "--" by default. "00" comes back unchanged, and
        ' the integer overload compares the value, so 12 becomes "12".
        Assert.Equal("--", Utils.ReplaceIfZero("0"))
        Assert.Equal("00", Utils.ReplaceIfZero("00"))
        Assert.Equal("-", Utils.ReplaceIfZero(0, "-"))
        Assert.Equal("12", Utils.ReplaceIfZero(12))
    End Sub

    <Fact>
    Public Sub CInteger_FallsBackOnTextThatIsNoInteger()
        ' Surrounding spaces are ignored and empty text gives the default 0. "1,5" is not an
        ' integer, so the given fallback -1 comes back.
        Assert.Equal(12, Utils.CInteger(" 12 "))
        Assert.Equal(0, Utils.CInteger(""))
        Assert.Equal(-1, Utils.CInteger("1,5", -1))
    End Sub

    <Fact>
    Public Sub GetFontSizeIfTextTooBig_DropsOnePointPastTheLimit()
        ' "abcdef" has 6 characters, past the limit of 5, so 10.5 drops one point to 9.5; "abcde"
        ' is exactly at the limit and keeps 10.5. The expected text uses a comma as the decimal
        ' separator.
        Assert.Equal("9,5pt", Utils.GetFontSizeIfTextTooBig("abcdef", 5, 10.5D, "pt"))
        Assert.Equal("10,5pt", Utils.GetFontSizeIfTextTooBig("abcde", 5, 10.5D, "pt"))
    End Sub

    ''' <summary>
    ''' Builds three 2 cm body columns, each matched by index to a column group named colA, colB or
    ''' colC whose header TextBox is named "txt" plus that name.
    ''' </summary>
    Private Shared Function Tabela() As Table
        Dim table As New Table()
        For Each nome In {"colA", "colB", "colC"}
            table.Body.Columns.Add(New TableBodyColumn(Unit.Cm(2)))
            table.ColumnGroups.Add(New TableGroup With {.Name = nome, .ReportItem = New Telerik.Reporting.TextBox With {.Name = "txt" & nome, .Value = nome, .Size = New SizeU(Unit.Cm(2), Unit.Cm(1))}})
        Next
        Return table
    End Function

    <Fact>
    Public Sub HideColumnGroup_FiltersTheGroupOutAndGivesItsWidthAway()
        Dim table = Tabela()
        ' Hiding colB adds its 2 cm to column 0, giving 4 cm. It also gives the group a filter
        ' comparing False with True, which lets no data through.
        Utils.HideColumnGroup(table, "colB", 0)
        Assert.Equal(Unit.Cm(4), table.Body.Columns(0).Width)
        Dim filtro = table.ColumnGroups(1).Filters.Single()
        Assert.Equal("= False", filtro.Expression)
        Assert.Equal("True", filtro.Value)

        ' An index past the last column leaves the group as it was.
        Utils.HideColumnGroup(table, "colC", 3)
        Assert.Empty(table.ColumnGroups(2).Filters)

        ' The list form hides colA and colC and ignores "nenhuma", which names no group. Column 1
        ' keeps its own 2 cm and gains 2 + 2, giving 6 cm.
        Utils.HideColumnGroup(table, New List(Of String) From {"colA", "colC", "nenhuma"}, 1)
        Assert.Equal(Unit.Cm(6), table.Body.Columns(1).Width)
        Assert.Single(table.ColumnGroups(0).Filters)
    End Sub

    <Fact>
    Public Sub GetColumnsAndTrySetColumnVisibility_WorkOnTheHeaderItems()
        Dim table = Tabela()
        ' The visibility helper finds the header item by its own name, txtcolB, not by the group
        ' name colB.
        Utils.TrySetColumnVisibility(table, "txtcolB", False)
        Assert.Equal({True, False, True}, Utils.GetColumns(table).Select(Function(c) c.Visible))
        Dim col = Utils.GetColumns(table)(2)
        ' GetColumns exposes the live header items, so setting HeaderText writes into the header
        ' TextBox's Value.
        col.HeaderText = "Notas"
        Assert.Equal("Notas", CType(table.ColumnGroups(2).ReportItem, Telerik.Reporting.TextBox).Value)
    End Sub

    <Fact>
    Public Sub SetWhiteSpaceA4_GivesTheBlankSectionWhatIsLeftOfThePage()
        Dim rpt As New Report()
        rpt.PageSettings.Margins = New MarginsU(Unit.Cm(1), Unit.Cm(1), Unit.Cm(1), Unit.Cm(1))
        Dim mostra As New DetailSection With {.Height = Unit.Cm(20), .Visible = False}
        Dim esconde As New ReportFooterSection With {.Height = Unit.Cm(3)}
        Dim branco As New GroupFooterSection With {.Visible = False}
        ' Sections in the second argument are made visible and those in the third hidden, whatever
        ' their state before; the last section gets the leftover height.
        Utils.SetWhiteSpaceA4(rpt, {mostra}, {esconde}, branco)
        Assert.True(mostra.Visible)
        Assert.False(esconde.Visible)
        Assert.Equal(Unit.Cm(7.5), branco.Height)

        ' Sections taller than one page: repeating ones count once per page.
        Dim repete As New PageHeaderSection With {.Height = Unit.Cm(15)}
        ' The multi-page form takes the repeating sections first and no report; the 15 cm page
        ' header plus the 20 cm detail cannot fit on one A4 page.
        Utils.SetWhiteSpaceA4_MultiPage({repete}, {mostra}, {esconde}, branco)
        Assert.Equal(Unit.Cm(4), branco.Height)
    End Sub

    <Fact>
    Public Sub SetGroupHeaderSectionHeight_AddsTheVisibleItems()
        Dim secao As New GroupHeaderSection()
        secao.Items.AddRange({New Telerik.Reporting.TextBox With {.Height = Unit.Cm(1)}, New Panel With {.Height = Unit.Cm(2)},
                              New Panel With {.Height = Unit.Cm(5), .Visible = False}, New PictureBox With {.Height = Unit.Cm(9)}})
        ' Only the 1 cm TextBox and the 2 cm Panel are added, giving 3 cm; the hidden Panel is
        ' left out, and so is the visible 9 cm PictureBox.
        Utils.SetGroupHeaderSectionHeight(secao)
        Assert.Equal(Unit.Cm(3), secao.Height)
    End Sub

    ''' <summary>
    ''' A 19 cm report with a page-header panel holding the items that SetDadosComuns looks up by
    ''' name.
    ''' </summary>
    Private Shared Function Cabecalho() As Report
        Dim rpt As New Report With {.Width = Unit.Cm(19)}
        Dim secao As New PageHeaderSection()
        Dim painel As New Panel()
        painel.Items.AddRange({New Telerik.Reporting.TextBox With {.Name = "txtNomeEscola"}, New Telerik.Reporting.TextBox With {.Name = "txtTelfEscola"},
                               New Telerik.Reporting.TextBox With {.Name = "txtEmailEscola"}, New PictureBox With {.Name = "pbLogoCentral"}})
        secao.Items.Add(painel)
        rpt.Items.Add(secao)
        Return rpt
    End Function

    <Fact>
    Public Sub SetDadosComuns_FillsTheSchoolHeaderAndHidesEmptyContacts()
        ' DadosComuns.Escola is shared state that SetDadosComuns reads, so each test sets it
        ' first. A Telefone of one space counts as empty, so its label is left out.
        DadosComuns.Escola = New MyCache.Escola With {.Nome = "Escola Secundária de Teste", .Email = "geral@escola.pt", .Telefone = " "}
        Dim rpt = Cabecalho()
        Utils.SetDadosComuns(rpt)
        Dim text = TextRendering.Render(rpt)
        Assert.Contains("Escola Secundária de Teste", text)
        Assert.Contains("Email: geral@escola.pt", text)
        Assert.DoesNotContain("Telf", text)
        Dim pb = CType(rpt.Items.Find("pbLogoCentral", True).Single(), PictureBox)
        Assert.Equal(ImageSizeMode.Stretch, pb.Sizing)
    End Sub

    <Fact>
    Public Sub SetDadosComuns_LogosWithMuchInformationKeepTheirProportions()
        ' With the adjust flag set, the logo keeps its proportions and is widened to the report's
        ' 19 cm.
        DadosComuns.Escola = New MyCache.Escola With {.Nome = "Escola", .AjustarLogotiposComMuitaInformacao = True}
        Dim rpt = Cabecalho()
        Utils.SetDadosComuns(rpt)
        Dim pb = CType(rpt.Items.Find("pbLogoCentral", True).Single(), PictureBox)
        Assert.Equal(ImageSizeMode.ScaleProportional, pb.Sizing)
        Assert.Equal(Unit.Cm(19), pb.Width)
        Assert.Contains("Escola", TextRendering.Render(rpt))
    End Sub

    <Fact>
    Public Sub ToHtml_EscapesMarkupAndDoublesBraces()
        ' The characters <, > and & become entities, CRLF becomes <br />, and each brace is
        ' doubled, so {Fields.X} comes out as {{Fields.X}}. Nothing gives an empty string.
        Assert.Equal("&lt;b&gt; &amp;<br />{{Fields.X}}", Utils.ToHtml("<b> &" & vbCrLf & "{Fields.X}"))
        Assert.Equal("", Utils.ToHtml(Nothing))
    End Sub
End Class
