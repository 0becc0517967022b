' Shows the school manuals of one school year in a grid and opens a selected manual for editing.
' PopulateForm must be called first: it stores the window data and year filter, loads the year and
' school lookups, then fills the cached manual list and the grid. The Enter-key search filters
' that cached list again. When the editor saves, this form closes and passes the save on through
' its own GravouDados event.
Imports MilaLia.Core.Web
Imports ManuaisEscolares.Models
Imports ManuaisEscolares.Services

Public Class JListarManuais
    Inherits FormBase

    Private sManuais As New ManuaisGeral
    Private _listaIdsAnos As List(Of Integer)
    Private _lstManuais As New List(Of Manual)
    Private _dictAnosEscolares As Dictionary(Of Integer, String)
    Private _dictEscolas As New Dictionary(Of Integer, String)
    Private _dadosInfoJan As DadosInformativosJanela

    Public Event GravouDados()

    Public Sub PopulateForm(ByVal dadosInfoJan As ManuaisEscolares.Models.DadosInformativosJanela, ByVal listaIdsAnos As List(Of Integer))
        Me.Cursor = Cursors.WaitCursor
        _listaIdsAnos = listaIdsAnos
        _dadosInfoJan = dadosInfoJan
        Me.Text = ""

        Dim serviceAnosEscolares As New AnosEscolares
        _dictAnosEscolares = serviceAnosEscolares.DaDicionarioAnosEscolares

        Dim service As New Escolas
        _dictEscolas = service.DaDicIdNomeEscolaAgrupamento(False)
        ' Rebuilds the school dictionary in order of school name before it is passed to the
        ' editor.
        _dictEscolas = (From x In _dictEscolas Order By x.Value Select x).ToDictionary(Function(x) x.Key, Function(y) y.Value)

        Call CarregaManuais()
        Call PreencheGrid(_lstManuais)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub CarregaManuais()
        _lstManuais = sManuais.GetManuaisEscolares(New List(Of Integer))

        ' Keeps only manuals whose AnoLetivo matches the window's school year.
        _lstManuais = _lstManuais.FindAll(Function(x) x.AnoLetivo = _dadosInfoJan.AnoLetivo)

        ' A Nothing or empty id list means no school-year filter is applied.
        If (_listaIdsAnos IsNot Nothing AndAlso _listaIdsAnos.Count > 0) Then
            ' A manual stays if either its reference year or its own year is in the list.
            _lstManuais = _lstManuais.FindAll(Function(x) _listaIdsAnos.Contains(x.Fk_AnoEscolarRef) OrElse _listaIdsAnos.Contains(x.Fk_AnoEscolar))
        End If

        _lstManuais = (From x In _lstManuais Order By x.Fk_AnoEscolarRef Ascending, x.Disciplina Ascending Select x).ToList()
    End Sub

    Private Sub PreencheGrid(ByVal lst As List(Of Manual))
        DGDados.Rows.Clear()

        For Each item In lst
            ' A year id missing from the lookup leaves the year cell blank.
            Dim desAno As String = If(_dictAnosEscolares.ContainsKey(item.Fk_AnoEscolar), _dictAnosEscolares(item.Fk_AnoEscolar), "")
            DGDados.Rows.Add(item.Titulo, item.Disciplina, item.ISBN, desAno)
            ' The row keeps its Manual in Tag, which the double-click handler reads back.
            DGDados.LastRow.Tag = item
        Next
    End Sub

    Private Sub DisposeHandlers()
        ' GravouDadosEvent is the event's backing delegate and is Nothing when there are no
        ' subscribers.
        If (GravouDadosEvent Is Nothing) Then Return

        ' Looping over a copy of the invocation list lets each handler be removed during the loop.
        Dim handlers() As [Delegate] = GravouDadosEvent.GetInvocationList()
        For i As Integer = 0 To handlers.Length - 1
            Dim handler As [Delegate] = handlers(i)
            RemoveHandler GravouDados, DirectCast(handler, GravouDadosEventHandler)
        Next
    End Sub

    Private Sub JListarManuais_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' The form closes and disposes first, then notifies subscribers, then detaches them so it
    ''' holds no references to them.
    ''' </summary>
    Private Sub GravouManual()
        Me.Close()
        Me.Dispose()
        RaiseEvent GravouDados()
        DisposeHandlers()
    End Sub

    Private Sub DGDados_CellContentDoubleClick(ByVal sender As Object, ByVal e As Gizmox.WebGUI.Forms.DataGridViewCellEventArgs) Handles DGDados.CellContentDoubleClick
        ' Header cells report RowIndex -1 and have no manual.
        If (e.RowIndex < 0) Then Return

        Dim dgRow As Gizmox.WebGUI.Forms.DataGridViewRow = DGDados.Rows(e.RowIndex)
        Dim objManual As Manual = dgRow.Tag
        Dim formEditarManual As New JEditarManual
        formEditarManual.PopulateForm(_dadosInfoJan.Prog, objManual, _dictEscolas, _dictAnosEscolares, _dadosInfoJan.AnoLetivo, _dadosInfoJan.AnoEconomico, _dadosInfoJan.IP, _dadosInfoJan.Username, _dadosInfoJan.TipoUtilizadorProgramaInovar)
        AddHandler formEditarManual.GravouDados, AddressOf GravouManual
        formEditarManual.txtDisciplina.ReadOnly = False
        formEditarManual.txtAutores.ReadOnly = False
        formEditarManual.txtEditora.ReadOnly = False
        formEditarManual.ShowDialog()

    End Sub

    Private Sub txtProcurar_EnterKeyDown(ByVal objSender As Object, ByVal objArgs As Gizmox.WebGUI.Forms.KeyEventArgs) Handles txtProcurar.EnterKeyDown
        Dim lstManuaisFiltrados As List(Of Manual) = Filtrar()
        PreencheGrid(lstManuaisFiltrados)
    End Sub

    ''' <summary>
    ''' Searches the full cached list rather than the rows shown, so an empty box shows every manual
    ''' again. For example, "mat" becomes "MAT" and matches the discipline "Matemática".
    ''' </summary>
    Private Function Filtrar() As List(Of Manual)
        Dim str As String = txtProcurar.Text.ToUpper
        Dim lst As List(Of Manual) = _lstManuais.FindAll(Function(x) x.Titulo.ToUpper.Contains(str) OrElse x.Disciplina.ToUpper.Contains(str) OrElse x.ISBN.ToUpper.Contains(str))
        Return lst
    End Function

End Class
