Imports System.Globalization
Imports System.Threading
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

' The rules of Utils and the reports' Public Shared formatting functions that the layouts call.
Public Class UtilsTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so this constructor runs before each one and
    ''' puts the thread in the invariant culture; that is why the expected strings below use a
    ''' period as the decimal separator.
    ''' </summary>
    Public Sub New()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    <Fact>
    Public Sub SetWhiteSpaceA4_GivesTheWhiteSectionWhatTheShownSectionsLeave()
        ' Worked number: an A4 height of 29.5 cm, less 1 cm top and 1 cm bottom margins, less the
        ' 20 cm shown section, leaves 7.5 cm for the white section. The hidden footer's 3 cm is
        ' not subtracted.
        Dim rpt As New Report()
        rpt.PageSettings.Margins = New MarginsU(Unit.Cm(1), Unit.Cm(1), Unit.Cm(1), Unit.Cm(1))
        ' The section starts hidden so the test can show that SetWhiteSpaceA4 itself makes every
        ' section in the shown list visible.
        Dim shown As New DetailSection() With {.Height = Unit.Cm(20), .Visible = False}
        Dim hidden As New ReportFooterSection() With {.Height = Unit.Cm(3)}
        Dim white As New GroupFooterSection() With {.Visible = False}

        Utils.SetWhiteSpaceA4(rpt, {shown}, {hidden}, white)

        Assert.True(shown.Visible)
        Assert.False(hidden.Visible)
        Assert.True(white.Visible)
        Assert.Equal(7.5, white.Height.Value, 3)
    End Sub

    <Fact>
    Public Sub TryDbl_GivesZeroForTextThatIsNoNumber()
        ' TryDbl returns 0 instead of throwing, both for text that does not parse and for Nothing.
        Assert.Equal(2.5, Utils.TryDbl("2.5"))
        Assert.Equal(0.0, Utils.TryDbl("abc"))
        Assert.Equal(0.0, Utils.TryDbl(Nothing))
    End Sub

    <Fact>
    Public Sub DoubleToString_PlaceholdersForZeroAndNegatives()
        ' DoubleToString prints one decimal, so zero comes out as "0.0". With True as the second
        ' argument, a negative value becomes "--" and the PreencheVazio variant blanks a zero. The
        ' two-decimal variant rounds 3.456 up to 3.46.
        Assert.Equal("1.5", Utils.DoubleToString(1.5))
        Assert.Equal("0.0", Utils.DoubleToString(0))
        Assert.Equal("--", Utils.DoubleToString(-2, True))
        Assert.Equal("", Utils.DoubleToStringPreencheVazio(0, True))
        Assert.Equal("0.0", Utils.DoubleToStringPreencheVazio(0))
        Assert.Equal("3.46", Utils.DoubleToStringPreencheVazio2CasasDecimais(3.456))
    End Sub

    <Fact>
    Public Sub GetColumns_WrapsTheHeaderTextBoxesAndTrySetColumnVisibilityHidesTheFirstMatch()
        ' An empty Construtor is enough to build the real report, and the header call puts the
        ' Disc1 text into the third column's header.
        Dim rpt As New EFA016_MapaFaltasModulos(New EFA016_MapaFaltasModulos.Construtor())
        rpt.SetCabecalhoDaTabela(New EFA016_MapaFaltasModulos.NomeDisciplina With {.Disc1 = "UFCD 1"})

        ' The wrappers reflect the table's live state: visibility changed after GetColumns is
        ' still seen through the columns obtained here.
        Dim columns = Utils.GetColumns(rpt.Table1)

        Assert.Equal(7, columns.Count)
        Assert.Equal("UFCD 1", columns(2).HeaderText)
        ' Only the first column that matches "txtDisc" is hidden, which is index 2; index 3 keeps
        ' its visibility.
        Utils.TrySetColumnVisibility(rpt.Table1, "txtDisc", False)
        Assert.False(columns(2).Visible)
        Assert.True(columns(3).Visible)
    End Sub

    <Fact>
    Public Sub FillPropertiesValues_CopiesSetValuesExceptSkippedOnes()
        Dim cab As New EFA025.Cabecalho With {.Disciplina3 = "STC", .Modulo3 = "-"}
        Dim linhas As New List(Of EFA025.Formula.Dados) From {New EFA025.Formula.Dados With {.Disciplina4 = "kept"}, New EFA025.Formula.Dados()}

        ' Every value set on cab is copied to each row. A String equal to "-" is skipped, so
        ' Modulo3 stays Nothing, and the unset Disciplina4 on cab does not overwrite "kept".
        Utils.FillPropertiesValues(cab, linhas, {Tuple.Create(GetType(String), CObj("-"))})

        Assert.All(linhas, Sub(l) Assert.Equal("STC", l.Disciplina3))
        Assert.Equal("kept", linhas(0).Disciplina4)
        Assert.Null(linhas(1).Modulo3)
    End Sub

    <Fact>
    Public Sub ReportFormattingFunctions()
        ' Zero prints as blank, while a negative value still gets two decimals. VerificaValor
        ' turns Nothing into "--" but passes a whitespace string through unchanged.
        Assert.Equal("", EFA004b.VerificaValorAZero(0))
        Assert.Equal("-1.00", EFA004b.VerificaValorAZero(-1))
        Assert.Equal("3.46", EFA004b.FormataValor(3.456))
        Assert.Equal("--", EFA025.VerificaValor(Nothing))
        Assert.Equal(" ", EFA025.VerificaValor(" "))
        Assert.Equal("", RelacaoHorasFrequentadasAluno_EFA005.DblToStringPreencheVazio(0))
        Assert.Equal("2.50", RelacaoHorasFrequentadasAluno_EFA005.DblToStringPreencheVazio(2.5))
    End Sub

    <Fact>
    Public Sub GetItemCampo_IsEmptyPastTheEndOfTheFields()
        Dim campos As New List(Of String) From {"10", "12"}
        ' An index past the end of the list, or a Nothing list, gives "" rather than an exception.
        Assert.Equal("12", SubReportPautaAgrupada.GetItemCampo(campos, 1))
        Assert.Equal("", SubReportPautaAgrupada.GetItemCampo(campos, 2))
        Assert.Equal("", SubReportPautaAgrupada.GetItemCampo(Nothing, 0))
    End Sub

End Class
