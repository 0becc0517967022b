''' <summary>
''' Builds an expense dashboard in which the year and month combos drive a reload. Each reload
''' creates a fresh DataGeneratorPessoal, stores its results on the shared Dashboard object and
''' docks new table and chart controls into the panels. Populate must run first, because it supplies
''' the Dashboard, the database parameters and the initial month, fills both date combos and makes
''' the first FillDash call. The Inicio flag and each combo's Tag keep the SelectedValueChanged
''' handlers from reloading on programmatic changes and repeated values. The school and group combos
''' are filled from the current generator and drive two comparison charts that are rebuilt apart
''' from the rest.
''' </summary>
Public Class Despesa
    Inherits Gizmox.WebGUI.Forms.UserControl
    ''' <summary>
    ''' Shared Dashboard that receives each data list before the child control that reads it is
    ''' populated.
    ''' </summary>
    Private dtSource As Dashboard
    ''' <summary>
    ''' True while Populate fills the combos, and the selection handlers ignore events while it is
    ''' set; FillDash clears it before drawing the comparison charts.
    ''' </summary>
    Private Inicio As Boolean = True
    ''' <summary>
    ''' Year used by the previous FillDash; a different year makes FillDash refill the school and
    ''' group combos.
    ''' </summary>
    Private _AnoInicial As Integer = 0
    ''' <summary>
    ''' Month to preselect in the month combo.
    ''' </summary>
    Private _MesVencimento As Integer = 0
    ''' <summary>
    ''' Generator for the selected year and month, replaced on each FillDash and then used by the
    ''' comparison combos and charts; Nothing until the first FillDash.
    ''' </summary>
    Private _SSDataGenerator As DataGeneratorPessoal = Nothing
    Private _ParamsBD As ParametrosLigacaoBD

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Order matters here: FillDash exits if either combo is empty, so both need selections first,
    ''' and Inicio stays True meanwhile so the selections set here do not trigger a reload of their
    ''' own.
    ''' </summary>
    Public Sub Populate(ByVal source As Dashboard, ByVal ParamsBD As ParametrosLigacaoBD, ByVal MesVencimento As Integer)
        dtSource = source
        _ParamsBD = ParamsBD
        _MesVencimento = MesVencimento
        Inicio = True

        preencheDropdownAno()
        preencheDropdownMes()
        ' Set to the current year, which matches the year preselected above, so on the first
        ' FillDash it is the empty group combo that triggers the comparison charts.
        _AnoInicial = Date.Now.Year

        FillDash()

        Inicio = False
    End Sub

    ''' <summary>
    ''' Fills the year combo from dtSource.dropdownAno, using each year as both value and display
    ''' text, and preselects the current year.
    ''' </summary>
    Private Sub preencheDropdownAno()
        Me.cbAno.DataSource = Nothing
        cbAno.Items.Clear()

        Dim dt As New System.Data.DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Value", GetType(Integer))
        dt.AcceptChanges()

        For Each lAno As Integer In dtSource.dropdownAno
            dt.Rows.Add(lAno, lAno)
        Next
        dt.AcceptChanges()

        Me.cbAno.ValueMember = "ID"
        Me.cbAno.DisplayMember = "Value"
        Me.cbAno.DataSource = dt
        ' -1000 is kept as the last handled value, so the first real year chosen differs from it
        ' and passes the repeat check.
        Me.cbAno.Tag = -1000
        Me.cbAno.SelectedValue = Date.Now.Year

    End Sub

    Private Sub preencheDropdownMes()
        Me.cbMes.DataSource = Nothing
        cbMes.Items.Clear()

        Dim dt As New System.Data.DataTable
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Value", GetType(String))
        dt.AcceptChanges()

        dt.Rows.Add(0, "<Todos>")
        dt.Rows.Add(1, "Janeiro")
        dt.Rows.Add(2, "Fevereiro")
        dt.Rows.Add(3, "Março")
        dt.Rows.Add(4, "Abril")
        dt.Rows.Add(5, "Maio")
        dt.Rows.Add(6, "Junho")
        dt.Rows.Add(7, "Julho")
        dt.Rows.Add(8, "Agosto")
        dt.Rows.Add(9, "Setembro")
        dt.Rows.Add(10, "Outubro")
        dt.Rows.Add(11, "Novembro")
        dt.Rows.Add(12, "Dezembro")

        dt.AcceptChanges()

        Me.cbMes.ValueMember = "ID"
        Me.cbMes.DisplayMember = "Value"
        Me.cbMes.DataSource = dt
        Me.cbMes.Tag = -1000
        If _MesVencimento = 0 Then
            Me.cbMes.SelectedValue = Date.Now.Month
        Else
            Me.cbMes.SelectedValue = _MesVencimento
        End If


    End Sub

    ''' <summary>
    ''' Fills the school combo from the current generator's dictionary, with the key as value and
    ''' the dictionary value as display text, then selects the first entry; FillDash must already
    ''' have created _SSDataGenerator.
    ''' </summary>
    Private Sub preencheDropdownDespesaAnalogaPorEscolaSecundaria()
        Me.cbDespesaAnalogoPorEscolaSecundaria.DataSource = Nothing
        cbDespesaAnalogoPorEscolaSecundaria.Items.Clear()

        Dim ListaEscolas As Dictionary(Of String, String)
        ListaEscolas = _SSDataGenerator.GetListaEscolas


        Dim dt As New System.Data.DataTable
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("Value", GetType(String))
        dt.AcceptChanges()

        For Each key As String In ListaEscolas.Keys
            dt.Rows.Add(key, ListaEscolas.Item(key))
        Next

        dt.AcceptChanges()

        Me.cbDespesaAnalogoPorEscolaSecundaria.ValueMember = "ID"
        Me.cbDespesaAnalogoPorEscolaSecundaria.DisplayMember = "Value"
        Me.cbDespesaAnalogoPorEscolaSecundaria.DataSource = dt
        ' Stored as a string because the handler compares Tag and SelectedValue through CStr.
        Me.cbDespesaAnalogoPorEscolaSecundaria.Tag = "-1000"

        'Select first
        If Me.cbDespesaAnalogoPorEscolaSecundaria.Items.Count > 0 Then Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedIndex = 0


    End Sub

    ''' <summary>
    ''' Same pattern as the school combo, for the group list; the item count of this combo also
    ''' tells FillDash whether the comparison section was ever built.
    ''' </summary>
    Private Sub preencheDropdownPorGrupo()
        Me.cbPorGrupo.DataSource = Nothing
        cbPorGrupo.Items.Clear()

        Dim ListaGrupos As Dictionary(Of String, String)
        ListaGrupos = _SSDataGenerator.GetListaGrupos


        Dim dt As New System.Data.DataTable
        dt.Columns.Add("ID", GetType(String))
        dt.Columns.Add("Value", GetType(String))
        dt.AcceptChanges()

        For Each key As String In ListaGrupos.Keys
            dt.Rows.Add(key, ListaGrupos.Item(key))
        Next

        dt.AcceptChanges()

        Me.cbPorGrupo.ValueMember = "ID"
        Me.cbPorGrupo.DisplayMember = "Value"
        Me.cbPorGrupo.DataSource = dt
        Me.cbPorGrupo.Tag = -1000

        'Select first
        If Me.cbPorGrupo.Items.Count > 0 Then Me.cbPorGrupo.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Copies each row of the generator's rubric table into a Rubrica, stores the list on dtSource,
    ''' then docks a TabelaRubrica built from it; CStr and CDbl throw on DBNull cells, so each
    ''' column must hold a value.
    ''' </summary>
    Private Sub MostraTabelaRubrica()
        Dim list As New System.Collections.Generic.List(Of Rubrica)
        Dim dado As DataTable = _SSDataGenerator.PreencheDashboardRubricas

        For Each row As DataRow In dado.Rows

            Dim rX As New Rubrica
            rX.Ordem = CStr(row.Item("Ordem"))
            rX.Rubrica = CStr(row.Item("Rubrica"))
            rX.Montante = CDbl(row.Item("Montante"))

            list.Add(rX)

        Next
        dtSource.dataSourceTabelaRubrica = list

        Dim grX As New TabelaRubrica
        grX.Dock = Gizmox.WebGUI.Forms.DockStyle.Fill
        grX.Populate(dtSource)

        Me.PanelTabelaRubrica.Controls.Add(grX)
    End Sub

    ''' <summary>
    ''' Maps the staff totals table onto PessoalDocenteNaoDocente objects, where column names differ
    ''' from property names: Titulo feeds NumPessoas and TotalAbonados feeds TotalPessoasAbonadas.
    ''' Ano is only passed on to the table control.
    ''' </summary>
    Private Sub MostraTabelaPessoalDocenteNaoDocente(ByVal Ano As Integer)
        Dim list As New System.Collections.Generic.List(Of PessoalDocenteNaoDocente)
        Dim dado As DataTable = _SSDataGenerator.PreencheDasBoard_TotalFuncionarios

        For Each row As DataRow In dado.Rows

            Dim rX As New PessoalDocenteNaoDocente
            rX.NumPessoas = CStr(row.Item("Titulo"))
            rX.Quadro = CStr(row.Item("Quadro"))
            rX.QZP = CStr(row.Item("QZP"))
            rX.Contratado = CStr(row.Item("Contratado"))
            rX.AguardarAposentacao = CStr(row.Item("Aposentacao"))
            rX.PessoalNoutraSituacao = CStr(row.Item("OutraSituacao"))
            rX.TotalPessoasAbonadas = CStr(row.Item("TotalAbonados"))
            rX.AtivosNaoAbonados = CStr(row.Item("AtivosNaoAbonados"))

            list.Add(rX)

        Next
        dtSource.dataSourceTabelaPessoalDocenteNaoDocente = list

        Dim grX As New TabelaPessoalDocenteNaoDocente
        grX.Dock = Gizmox.WebGUI.Forms.DockStyle.Fill
        grX.Populate(dtSource, Ano)

        Me.PanelTabelaPessoalDocenteNaoDocente.Controls.Add(grX)
    End Sub

    ''' <summary>
    ''' These four helpers only add a new chart bound to dtSource, so FillDash must have set the
    ''' matching list and cleared the panel first.
    ''' </summary>
    Private Sub MostraDespesaPorGrupoCircular()
        Dim grX As New DespesaPorGrupo
        grX.Populate(dtSource)
        Me.PanelPorGrupoCircular.Controls.Add(grX)
    End Sub

    Private Sub MostraDespesaPorEscolaCircular()
        Dim grX As New PorEscola
        grX.Populate(dtSource)
        Me.PanelPorEscolaCircular.Controls.Add(grX)
    End Sub

    Private Sub MostraDespesaPorAlunoEPorEscola()
        Dim grX As New PorAlunoEPorEscola
        grX.Populate(dtSource)
        Me.PanelPorAlunoEPorEscolaCircular.Controls.Add(grX)
    End Sub

    Private Sub MostraDespesaPorGrupoBarras()
        Dim grX As New PorGrupoBarras
        grX.Populate(dtSource)
        Me.PanelPorGrupoBarras.Controls.Add(grX)
    End Sub

    ''' <summary>
    ''' Rebuilds the school comparison chart for the selected school, and does nothing while the
    ''' combo has no selection.
    ''' </summary>
    Private Sub MostraDespesaAnalogaEscolaSecundaria()

        If Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedItem Is Nothing Then Exit Sub

        ClearControloEscolasAnalogo()

        ' This local dtSource shadows the field, so the Dashboard is reached through Me.dtSource.
        Dim dtSource As List(Of GraphCashe.Info) = _SSDataGenerator.PreencheDashboardDespesaAnalogoEscola(CStr(Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedValue))
        Me.dtSource.dataSourceDespesaAnalogaEscola = dtSource

        Dim grX As New AnalogoEscolaSecundariaX
        ' The second argument is the text shown for the selected entry, not its key.
        grX.Populate(Me.dtSource, Me.cbDespesaAnalogoPorEscolaSecundaria.GetItemText(Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedItem))
        Me.PanelDespesaAnalogoEscolaSecundaria.Controls.Add(grX)
    End Sub

    ''' <summary>
    ''' Disposes the panel's children except the school combo, which sits in the same panel and is
    ''' recognised by Name.
    ''' </summary>
    Private Sub ClearControloEscolasAnalogo()
        For Each ctrl As Gizmox.WebGUI.Forms.Control In Me.PanelDespesaAnalogoEscolaSecundaria.Controls
            If ctrl.Name = Me.cbDespesaAnalogoPorEscolaSecundaria.Name Then Continue For
            ctrl.Dispose()
        Next
    End Sub


    ''' <summary>
    ''' Same flow as the school comparison, keyed by the selected group.
    ''' </summary>
    Private Sub MostraDespesaAnalogaPorGrupoPessoalNaoDocente()

        If Me.cbPorGrupo.SelectedItem Is Nothing Then Exit Sub

        ClearControloGrupoAnalogo()

        Dim dtSource As List(Of GraphCashe.Info) = _SSDataGenerator.PreencheDashboardDespesaAnalogoGrupo(CStr(Me.cbPorGrupo.SelectedValue))
        Me.dtSource.dataSourceDespesaAnalogaPorGrupoPessoalNaoDocente = dtSource

        Dim grX As New AnalogoPorGrupoPessoalNaoDocente
        grX.Populate(Me.dtSource, Me.cbPorGrupo.GetItemText(Me.cbPorGrupo.SelectedItem))
        Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Controls.Add(grX)
    End Sub

    Private Sub ClearControloGrupoAnalogo()
        For Each ctrl As Gizmox.WebGUI.Forms.Control In Me.PanelDespesaAnalogoPorGrupoPessoalNaoDocente.Controls
            If ctrl.Name = Me.cbPorGrupo.Name Then Continue For
            ctrl.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Reloads on a user year change; Tag holds the last handled year, so a repeated event with the
    ''' same value does nothing.
    ''' </summary>
    Private Sub cbAno_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbAno.SelectedValueChanged
        If Inicio OrElse cbAno.SelectedItem Is Nothing Then Exit Sub
        If CInt(Me.cbAno.Tag) = CInt(Me.cbAno.SelectedValue) Then Exit Sub
        Me.cbAno.Tag = CInt(Me.cbAno.SelectedValue)
        FillDash()
    End Sub

    ''' <summary>
    ''' Snapshots the children before Clear so each removed control can still be disposed after the
    ''' collection is emptied.
    ''' </summary>
    Private Sub LimpaPainel(ByVal painel As Gizmox.WebGUI.Forms.Control)
        Dim antigos = painel.Controls.Cast(Of Gizmox.WebGUI.Forms.Control).ToList()
        painel.Controls.Clear()
        For Each ctrl As Gizmox.WebGUI.Forms.Control In antigos
            ctrl.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Leaves the panels untouched if either date combo lacks a selection.
    ''' </summary>
    Private Sub FillDash()
        If Me.cbAno.SelectedItem Is Nothing OrElse cbMes.SelectedItem Is Nothing Then Exit Sub

        LimpaPainel(Me.PanelTabelaPessoalDocenteNaoDocente)
        LimpaPainel(Me.PanelTabelaRubrica)

        LimpaPainel(Me.PanelPorGrupoCircular)
        LimpaPainel(Me.PanelPorGrupoBarras)
        LimpaPainel(Me.PanelPorEscolaCircular)
        LimpaPainel(Me.PanelPorAlunoEPorEscolaCircular)

        Dim Ano As Integer = CInt(Me.cbAno.SelectedValue)
        Dim Mes As Integer = CInt(Me.cbMes.SelectedValue)

        ' A new generator per reload ties the later comparison queries to the chosen year and
        ' month.
        _SSDataGenerator = New DataGeneratorPessoal(Ano, Mes, _ParamsBD)

        Dim dtGraphCasheDespesaGrupo As List(Of GraphCashe.Info) = _SSDataGenerator.PreencheDashboardDespesaGrupo()
        Dim dtGraphCasheDespesaEscola As List(Of GraphCashe.Info) = _SSDataGenerator.PreencheDashboardDespesaEscola()

        ' The pie and bar charts of each kind receive the same list instance.
        Me.dtSource.dataSourceDespesaPorGrupoCircular = dtGraphCasheDespesaGrupo
        Me.dtSource.dataSourceDespesaPorEscolaCircular = dtGraphCasheDespesaEscola

        ' Need to add because is different  in next graph 
        Me.dtSource.dataSourceDespesaPorGrupoBarras = dtGraphCasheDespesaGrupo
        Me.dtSource.dataSourceDespesaPorAlunoEPorEscola = dtGraphCasheDespesaEscola

        MostraTabelaPessoalDocenteNaoDocente(Ano)
        MostraTabelaRubrica()

        MostraDespesaPorGrupoCircular()
        MostraDespesaPorGrupoBarras()
        MostraDespesaPorEscolaCircular()
        MostraDespesaPorAlunoEPorEscola()

        ' Runs on the first load, when the group combo is still empty, or when the year changed.
        ' For example, changing the month from 3 to 4 in the same year skips this block, so the
        ' comparison charts already shown stay as they were, although later combo changes query
        ' the new generator.
        If _AnoInicial <> Ano OrElse Me.cbPorGrupo.Items.Count = 0 Then
            preencheDropdownDespesaAnalogaPorEscolaSecundaria()
            preencheDropdownPorGrupo()
            ClearControloEscolasAnalogo()
            ClearControloGrupoAnalogo()

            Inicio = False ' para escutar muda de valor do controlo que dispara estas accoes

            MostraDespesaAnalogaEscolaSecundaria()
            MostraDespesaAnalogaPorGrupoPessoalNaoDocente()
        End If

        ' Recorded after the check so that the next FillDash compares against this year.
        _AnoInicial = Ano
    End Sub

    Private Sub cbMes_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMes.SelectedValueChanged
        If Inicio OrElse cbMes.SelectedItem Is Nothing Then Exit Sub
        If CInt(cbMes.Tag) = CInt(cbMes.SelectedValue) Then Exit Sub
        cbMes.Tag = CInt(cbMes.SelectedValue)
        FillDash()
    End Sub

    ''' <summary>
    ''' Redraws only the school comparison, without a full reload; Tag is compared as text because
    ''' the keys are strings.
    ''' </summary>
    Private Sub cbDespesaAnalogoPorEscolaSecundaria_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDespesaAnalogoPorEscolaSecundaria.SelectedValueChanged
        If Inicio OrElse Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedItem Is Nothing Then Exit Sub
        If CStr(Me.cbDespesaAnalogoPorEscolaSecundaria.Tag) = CStr(Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedValue) Then Exit Sub
        Me.cbDespesaAnalogoPorEscolaSecundaria.Tag = CStr(Me.cbDespesaAnalogoPorEscolaSecundaria.SelectedValue)
        MostraDespesaAnalogaEscolaSecundaria()
    End Sub

    ''' <summary>
    ''' Group counterpart of the school handler; Tag starts as the integer -1000, which CStr turns
    ''' into "-1000" for the comparison.
    ''' </summary>
    Private Sub cbPorGrupo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPorGrupo.SelectedValueChanged
        If Inicio OrElse Me.cbPorGrupo.SelectedItem Is Nothing Then Exit Sub
        If CStr(Me.cbPorGrupo.Tag) = CStr(Me.cbPorGrupo.SelectedValue) Then Exit Sub
        Me.cbPorGrupo.Tag = CStr(Me.cbPorGrupo.SelectedValue)
        MostraDespesaAnalogaPorGrupoPessoalNaoDocente()
    End Sub

End Class
