Imports System.Globalization
Imports System.Threading
Imports Relatorios.Profissional
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Public Class UtilsTests

    ''' <summary>
    ''' This is shorthand for centimetre units in the width assertions below.
    ''' </summary>
    Private Shared Function Cm(value As Double) As Unit
        Return Unit.Cm(value)
    End Function

    Private Shared Function Png() As Byte()
        ' A 1×1 PNG gives the school a non-empty logo.
        Using bmp As New System.Drawing.Bitmap(1, 1), ms As New IO.MemoryStream()
            bmp.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub SetDadosComuns_fills_the_school_items_by_name_and_shows_one_set_of_ministry_logos()
        Dim rpt As New Report()
        Dim header As New PageHeaderSection()
        Dim nome As New TextBox() With {.Name = "txtNomeEscola"}
        Dim outro As New TextBox() With {.Name = "txtOutro", .Value = "fica"}
        Dim mte As New PictureBox() With {.Name = "pbLogoMinTrabalho"}
        Dim soMte As New PictureBox() With {.Name = "pbLogoSoMinTrabalho"}
        Dim panel As New Panel()
        panel.Items.AddRange(New ReportItemBase() {mte, soMte})
        header.Items.AddRange(New ReportItemBase() {nome, outro, panel})
        rpt.Items.Add(header)

        ' DadosComuns.Escola is shared state, so it is replaced with an empty school at the end of
        ' the test.
        DadosComuns.Escola = New MyCache.Escola() With {.Nome = "Escola X", .LogotipoMinisterioTrabalho = Png()}
        ' Items are filled by their names; txtNomeEscola gets the school name, and an item with
        ' another name keeps its value.
        Utils.SetDadosComuns(rpt)
        Assert.Equal("Escola X", nome.Value)
        Assert.Equal("fica", outro.Value)
        ' Only one ministry logo: the "So" variant shows, inside the panel too.
        Assert.False(mte.Visible)
        Assert.True(soMte.Visible)

        ' Once both ministry logos exist, the combined logo shows and the "So" variant is hidden.
        DadosComuns.Escola.LogotipoMinisterioEducacao = Png()
        Utils.SetDadosComuns(rpt)
        Assert.True(mte.Visible)
        Assert.False(soMte.Visible)
        DadosComuns.Escola = New MyCache.Escola()
    End Sub

    Private Shared Function Tabela(ByRef groups As TableGroup()) As Table
        Dim t As New Table()
        ' The body columns are 2, 3 and 4 cm wide. The top-level groups are primeiro (2 cm) and
        ' pai (7 cm), with filho (3 cm) under pai. The groups come back ByRef in that order so the
        ' tests can inspect their filters.
        For Each w In {2.0, 3.0, 4.0}
            t.Body.Columns.Add(New TableBodyColumn(Cm(w)))
        Next
        Dim parent As New TableGroup() With {.Name = "pai", .ReportItem = New TextBox() With {.Size = New SizeU(Cm(7.0), Cm(0.5))}}
        Dim child As New TableGroup() With {.Name = "filho", .ReportItem = New TextBox() With {.Size = New SizeU(Cm(3.0), Cm(0.5))}}
        parent.ChildGroups.Add(child)
        Dim first As New TableGroup() With {.Name = "primeiro", .ReportItem = New TextBox() With {.Size = New SizeU(Cm(2.0), Cm(0.5))}}
        t.ColumnGroups.Add(first)
        t.ColumnGroups.Add(parent)
        groups = {first, parent, child}
        Return t
    End Function

    <Fact>
    Public Sub HideColumnGroup_filters_the_group_out_and_gives_its_width_to_the_column()
        Dim g As TableGroup() = Nothing
        Dim t = Tabela(g)
        ' A group one level down is found too.
        Utils.HideColumnGroup(t, "filho", 0)
        Assert.Equal(5.0, t.Body.Columns(0).Width.Value, 3)
        Assert.Single(g(2).Filters)
        ' A column index out of range hides nothing.
        Utils.HideColumnGroup(t, "primeiro", 3)
        Assert.Empty(g(0).Filters)
        ' Several groups: their widths are summed and the column grows once.
        Utils.HideColumnGroup(t, New List(Of String) From {"primeiro", "pai", "nenhum"}, 2)
        Assert.Equal(13.0, t.Body.Columns(2).Width.Value, 3)
        Assert.Single(g(0).Filters)
        Assert.Single(g(1).Filters)
    End Sub

    <Fact>
    Public Sub ResizeColumnGroup_takes_the_old_width_from_the_other_column_first()
        Dim g As TableGroup() = Nothing
        Dim t = Tabela(g)
        ' Column 2 first loses column 0's old 2 cm, going from 4 to 2 cm, and then column 0 is set
        ' to 1.5 cm.
        Utils.ResizeColumnGroup(t, Tuple.Create(0, Cm(1.5), 2))
        Assert.Equal(1.5, t.Body.Columns(0).Width.Value, 3)
        Assert.Equal(2.0, t.Body.Columns(2).Width.Value, 3)
        ' Indexes out of range are skipped.
        Utils.ResizeColumnGroup(t, Tuple.Create(7, Cm(9.0)))
        ' The two-element tuple only sets the column's width.
        Utils.ResizeColumnGroup(t, Tuple.Create(1, Cm(9.0)))
        Assert.Equal(9.0, t.Body.Columns(1).Width.Value, 3)
    End Sub

    <Fact>
    Public Sub SetWhiteSpaceA4_fills_what_the_shown_sections_leave_of_an_A4_page()
        Dim rpt As New Report()
        rpt.PageSettings.Margins = New MarginsU(Cm(1.0), Cm(1.0), Cm(1.0), Cm(1.5))
        Dim a As New DetailSection() With {.Height = Cm(5.0), .Visible = False}
        Dim b As New ReportFooterSection() With {.Height = Cm(10.0)}
        Dim hidden As New PageHeaderSection() With {.Height = Cm(3.0)}
        Dim white As New GroupFooterSection() With {.Visible = False}
        ' Casting the first element makes the array's element type ReportSectionBase, so two
        ' different section types can be passed together.
        Utils.SetWhiteSpaceA4(rpt, {CType(a, ReportSectionBase), b}, {hidden}, white)
        Assert.True(a.Visible)
        Assert.False(hidden.Visible)
        Assert.True(white.Visible)
        ' Worked number: 29.5 cm, less margins of 1 cm at the top and 1.5 cm at the bottom, less 5
        ' + 10 cm of shown sections, leaves 12 cm. The hidden 3 cm header is not subtracted.
        Assert.Equal(29.5 - 2.5 - 15.0, white.Height.Value, 3)
    End Sub

    <Fact>
    Public Sub Number_helpers_give_their_placeholders_for_zero_and_failures()
        Dim culture = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            Assert.Equal(2.5, Utils.TryDbl("2.5"))
            Assert.Equal(0.0, Utils.TryDbl("dois"))
            Assert.Equal(0.0, Utils.TryDbl(Nothing))
            Assert.Equal("3.5", Utils.DoubleToString(3.5))
            Assert.Equal("0.0", Utils.DoubleToString(0))
            Assert.Equal("--", Utils.DoubleToString(-1, True))
            Assert.Equal("", Utils.DoubleToStringPreencheVazio(0, True))
            Assert.Equal("3.46", Utils.DoubleToStringPreencheVazio2CasasDecimais(3.456))
            ' Without the flag, a zero prints with one decimal as "0.0", not "0.00".
            Assert.Equal("0.0", Utils.DoubleToStringPreencheVazio2CasasDecimais(0))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ToHtml_escapes_markup_and_braces_and_breaks_lines()
        ' <, > and & become entities, braces are doubled, and CRLF becomes <br />. A string of
        ' only spaces gives an empty result.
        Assert.Equal("a&lt;b&gt; &amp; {{c}}<br />d", Utils.ToHtml("a<b> & {c}" & vbCrLf & "d"))
        Assert.Equal("", Utils.ToHtml("  "))
    End Sub

End Class
