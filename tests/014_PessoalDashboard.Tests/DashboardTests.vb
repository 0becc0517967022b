Imports Gizmox.WebGUI.Forms
Imports Gizmox.WebGUI.Forms.Hosts
Imports Gizmox.WebGUI.Hosting
Imports MilaLia.Core
Imports GraphCashe = MilaLia.Core.Interface.ViewTransporte.Grafic

''' <summary>The dashboard window opened for March of this year, as the program opens it.</summary>
<Collection("pessoal")>
Public Class DashboardTests

    ''' <summary>
    ''' Keeps every preference save, so the minimize test can check the calls and their order.
    ''' </summary>
    Private ReadOnly gestor As New Preferencias
    Private ReadOnly dash As JShowDash

    ''' <summary>
    ''' xUnit passes the one Pessoal fixture of the "pessoal" collection, so the database is built
    ''' once while each test gets a new window. A web request is begun before the window is created
    ''' for "ana", the current year and month 3. Populate then fills the grids and charts.
    ''' </summary>
    Public Sub New(ByVal bd As Pessoal)
        WebHost.BeginRequest("http://localhost/JShowDash.wgx")
        dash = New JShowDash("ana", gestor, New ParametrosLigacaoBD(Pessoal.Cnn), Pessoal.Ano, 3)
        dash.Populate()
    End Sub

    <Fact>
    Public Sub FillsTablesAndChartsForTheYearAndMonth()
        ' Base pay in March is 1500+1400+800+950=4650, and meal allowance is 100+100.05=200.05.
        ' Rows follow Rubrica.Ordem.
        Assert.Equal({"1|Vencimento base|4650", "2|Subsídio de refeição|200.05"}, Linhas("dgRubrica"))
        ' Read against the seed, the teaching row holds employees 1 and 2, who are paid, and
        ' counts unpaid employee 3 in the last column. The non-teaching row holds employees 4 and
        ' 5 and leaves out employee 6, who is inactive.
        Assert.Equal({"Pessoal docente|1|1|0|0|0|2|1", "Pessoal não docente|0|0|0|1|1|2|0"}, Linhas("dgPessoalDocenteNaoDocente"))
        Assert.False(Procurar(Of DataGridView)("dgPessoalDocenteNaoDocente").Columns("qzp").Visible)

        Dim grupos = Grafico("graficoCircularPorGrupo", "GraficoCircularPorGrupo.aspx")
        Assert.Equal("Despesas por grupo (€)", grupos.Titutlo)
        ' The groups come out in name order: operational 800+100.05=900.05, technical 950, and
        ' teachers 1500+100+1400=3000.
        Assert.Equal({"Assistentes operacionais=900.05", "Assistentes técnicos=950", "Docentes=3000"}, Series(grupos))
        Assert.Equal(Procurar(Of AspPageBox)("graficoCircularPorGrupo").Width, grupos.GWidth)
        Assert.Equal(Series(grupos), Series(Grafico("graficoBarrasPorGrupo", "GraficoBarrasPorGrupo.aspx")))
        ' School 1 gets 1600 from employee 1 plus 900.05 from employee 4, which is 2500.05. School
        ' 2 gets 1400+950=2350.
        Dim escolas = {"Escola Básica da Lia=2500.05", "Escola Secundária do Milo=2350"}
        Assert.Equal(escolas, Series(Grafico("graficoCircularPorEscola", "GraficoCircularPorEscola.aspx")))
        Assert.Equal(escolas, Series(Grafico("graficoBarrasPorAlunoEPorEscola", "GraficoBarrasPorAlunoEPorEscola.aspx")))
        ' The analogous chart starts on the first school. In 2023 that school has 1300+700=2000,
        ' against 2500.05 this year.
        Assert.Equal({"2023=2000", Pessoal.Ano & "=2500.05"}, Series(Grafico("graficoBarrasAnalogoEscolaSecundaria", "GraficoBarrasAnalogoEscolaSecundaria.aspx")))
        Assert.Equal({"2023=700", Pessoal.Ano & "=900.05"}, Series(Grafico("graficoBarrasAnalogoPorGrupoPessoalNaoDocente", "GraficoBarrasAnalogoPorGrupoPessoalNaoDocente.aspx")))
    End Sub

    <Fact>
    Public Sub MonthWithoutSalariesShowsOnlyTheActiveStaffNotPaid()
        ' Setting the month redraws the window. April has no salaries, so the rubric grid and the
        ' charts are empty, and every active employee lands in the unpaid column.
        Procurar(Of ComboBox)("cbMes").SelectedValue = 4

        Assert.Empty(Linhas("dgRubrica"))
        Assert.Equal({"Pessoal docente|0|0|0|0|0|0|3", "Pessoal não docente|0|0|0|0|0|0|2"}, Linhas("dgPessoalDocenteNaoDocente"))
        Assert.Empty(Grafico("graficoCircularPorGrupo", "GraficoCircularPorGrupo.aspx").DataSource)
    End Sub

    <Fact>
    Public Sub PickersRedrawTheirAnalogousCharts()
        ' School 2 and group 3 have no 2023 salaries, so each redrawn chart holds this year alone:
        ' 1400+950=2350 for the school and 950 for the group.
        Procurar(Of ComboBox)("cbDespesaAnalogoPorEscolaSecundaria").SelectedValue = "2"
        Procurar(Of ComboBox)("cbPorGrupo").SelectedValue = "3"

        Dim escola = Grafico("graficoBarrasAnalogoEscolaSecundaria", "GraficoBarrasAnalogoEscolaSecundaria.aspx")
        Assert.Equal("Despesa análoga - Escola Secundária do Milo (€)", escola.Titutlo)
        Assert.Equal({Pessoal.Ano & "=2350"}, Series(escola))
        Dim grupo = Grafico("graficoBarrasAnalogoPorGrupoPessoalNaoDocente", "GraficoBarrasAnalogoPorGrupoPessoalNaoDocente.aspx")
        Assert.Equal("Despesa análoga por grupo - Assistentes técnicos (€)", grupo.Titutlo)
        Assert.Equal({Pessoal.Ano & "=950"}, Series(grupo))
    End Sub

    <Fact>
    Public Sub YearBefore2024ShowsQzpAndThatYearsSchools()
        ' In 2023 only school 1 had salaries, so the picker lists one school, and the rubric total
        ' is 1300+700=2000.
        Procurar(Of ComboBox)("cbAno").SelectedValue = 2023

        Assert.True(Procurar(Of DataGridView)("dgPessoalDocenteNaoDocente").Columns("qzp").Visible)
        Assert.Equal({"1|Vencimento base|2000"}, Linhas("dgRubrica"))
        Assert.Equal(1, Procurar(Of ComboBox)("cbDespesaAnalogoPorEscolaSecundaria").Items.Count)
    End Sub

    <Fact>
    Public Sub BarSavesNaoExibirAoEntrarOnEveryChangeAndAsksToMinimize()
        Dim caixa = Procurar(Of CheckBox)("ckbNaoMostrarMais")
        caixa.Checked = True
        caixa.Checked = False
        Dim minimizado = False
        AddHandler dash.Miminized, Sub() minimizado = True
        ' OnClick is not public, so reflection raises the label's click as a user would.
        GetType(System.Windows.Forms.Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(Procurar(Of Label)("lblMinimizar"), {EventArgs.Empty})

        ' Each change of Checked saves once, in order.
        Assert.Equal({True, False}, gestor.Guardadas)
        Assert.True(minimizado)
    End Sub

    ''' <summary>The grid's rows, each as its cells' values joined by |.</summary>
    Private Function Linhas(ByVal grelha As String) As String()
        ' Convert.ToString turns an empty cell into "".
        Return Procurar(Of DataGridView)(grelha).Rows.Cast(Of System.Windows.Forms.DataGridViewRow) _
            .Select(Function(r) String.Join("|", r.Cells.Cast(Of System.Windows.Forms.DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))).ToArray()
    End Function

    ''' <summary>The session entry of the chart box, checking that the box shows the page named.</summary>
    Private Function Grafico(ByVal caixa As String, ByVal pagina As String) As GraphCashe
        ' The box's path names the chart page, and the id after ID_Graf= is the key of the chart's
        ' entry in the session.
        Dim caminho = Procurar(Of AspPageBox)(caixa).Path
        Dim prefixo = "WebComponent/Graph/Despesa/" & pagina & "?ID_Graf="
        Assert.StartsWith(prefixo, caminho)
        Return SessionH.GrafSession(caminho.Substring(prefixo.Length))
    End Function

    Private Shared Function Series(ByVal g As GraphCashe) As String()
        ' Each series becomes name=values, with several values joined by commas.
        Return g.DataSource.Select(Function(i) i.SerieName & "=" & String.Join(",", i.DicValues.Values)).ToArray()
    End Function

    ''' <summary>The live control of that name, at any depth in the window.</summary>
    Private Function Procurar(Of T As Control)(ByVal nome As String) As T
        Dim achado = Procurar(dash, nome)
        Assert.NotNull(achado)
        Return CType(achado, T)
    End Function

    ''' <summary>
    ''' Depth-first search that returns the first live match. A disposed control with the name is
    ''' skipped, but its children are still searched. Returns Nothing if no control matches.
    ''' </summary>
    Private Shared Function Procurar(ByVal pai As Control, ByVal nome As String) As Control
        For Each filho As Control In pai.Controls
            If filho.Name = nome AndAlso Not filho.IsDisposed Then Return filho
            Dim achado = Procurar(filho, nome)
            If achado IsNot Nothing Then Return achado
        Next
        Return Nothing
    End Function

    ''' <summary>The program's preferences, as it hands them to the window: records what is saved.</summary>
    Private Class Preferencias
        Implements IPreferences

        Public ReadOnly Guardadas As New List(Of Boolean)

        Public Sub SetNaoMostrarAoEntrar(ByVal naoMostrar As Boolean) Implements IPreferences.SetNaoMostrarAoEntrar
            Guardadas.Add(naoMostrar)
        End Sub
    End Class

End Class
