' Extension helpers for WebGUI controls and ADO.NET tables: moving and selecting rows, binding
' combo boxes, turning dictionaries and value lists into tables or text, reading streams into byte
' arrays and picking the first visible tab. The move helpers build on each other: MoveRow detaches
' and reinserts a row, MoveRowAndSelect then selects it, and the paging variant also resets to
' page 1. SkipSelectedValueChanged keeps state between calls in the combo box's Tag, so callers
' must leave Tag to it.
Imports System.Runtime.CompilerServices
Imports Gizmox.WebGUI.Forms

Public Module UiExtensions
#Region "Grids"
    <Extension()>
    Public Sub Clear(grid As DataGridView)
        grid.Rows.Clear()
        grid.Update()
    End Sub

    ''' <summary>
    ''' Shallow copy: a new list with the same elements in the same order, so adding or removing
    ''' items leaves the source untouched while reference-type elements stay shared.
    ''' </summary>
    <Extension()>
    Public Function Clone(Of T)(list As List(Of T)) As List(Of T)
        Return New List(Of T)(list.ToArray)
    End Function

    <Extension()> _
    Public Sub MoveRow(DGV As DataGridView, Origem As Integer, Destino As Integer)
        Dim row As DataGridViewRow

        DGV.CurrentCell = Nothing 'Retira a Selecção

        'Remove a row
        row = DGV.Rows(Origem)
        ' Destino applies after the removal, so it is the row's final index; moving from 1 to 4 in
        ' six rows leaves the row at index 4.
        DGV.Rows.RemoveAt(Origem)
        'Insere a row no sitio que se pretende
        DGV.Rows.Insert(Destino, row)
    End Sub

    <Extension()>
    Public Sub MoveRowAndSelect(DGV As DataGridView, Origem As Integer, Destino As Integer)
        MoveRow(DGV, Origem, Destino)

        'Selecciona a Row Movida
        DGV.CurrentCell = DGV.Rows(Destino).Cells(0)
        DGV.CurrentRow.Selected = True
    End Sub

    <Extension()>
    Public Sub MoveRowAndSelect(DGV As ListView, Origem As Integer, Destino As Integer)
        Dim row As ListViewItem

        If DGV.SelectedIndex >= 0 Then
            'Remove a Selecção
            DGV.Items(DGV.SelectedIndex).Selected = False
        End If

        'Remove a row
        row = DGV.Items(Origem)
        DGV.Items.RemoveAt(Origem)
        'Insere a row no sitio que se pretende
        DGV.Items.Insert(Destino, row)

        DGV.Items(Destino).Selected = True

    End Sub

    <Extension()>
    Public Sub MoveRowAndSelectWithPagging(DGV As DataGridView, Origem As Integer, Destino As Integer)
        MoveRowAndSelect(DGV, Origem, Destino)

        'Força a Paginação para página 1, por causa da alteração da posição
        DGV.CurrentPage = 1
    End Sub

#End Region

#Region "DataTable"

    <Extension()>
    Public Function ToDataTable(Of TKey, TValue)(dict As Dictionary(Of TKey, TValue)) As DataTable
        Dim dt As New DataTable()
        dt.Columns.Add("Key", GetType(TKey))
        dt.Columns.Add("Value", GetType(TValue))
        dt.AcceptChanges()
        For Each kvp As KeyValuePair(Of TKey, TValue) In dict
            dt.Rows.Add(kvp.Key, kvp.Value)
        Next
        ' Committing after the rows are added leaves every row Unchanged; an empty dictionary
        ' yields the two typed columns and no rows.
        dt.AcceptChanges()
        Return dt
    End Function

    <Extension()>
    Public Function ToDataTable(dict As Dictionary(Of Integer, String)) As DataTable
        Return ToDataTable(Of Integer, String)(dict)
    End Function

    <Extension()>
    Public Function LastRow(grid As DataGridView) As DataGridViewRow
        ' The grid needs at least one row; with none the index is -1, which is out of range.
        Return grid.Rows(grid.Rows.Count - 1)
    End Function

#End Region

#Region "ComboBoxes"

    <Extension()>
    Public Sub BindToSimNao(combo As ComboBox)
        Dim dt As New DataTable
        dt.Columns.Add("Value", GetType(String))
        dt.Columns.Add("Key", GetType(Boolean))
        dt.Rows.Add("Sim", True)
        dt.Rows.Add("Não", False)
        ' The column names are swapped relative to their contents: the Boolean sits in Key, so
        ' SelectedValue is True or False while Sim or Não is displayed.
        combo.ValueMember = "Key"
        combo.DisplayMember = "Value"
        combo.DataSource = dt
    End Sub

    Public Function IsBetween(ByVal int As Integer, ByVal min As Integer, ByVal max As Integer) As Boolean
        Return (min <= int AndAlso int <= max)
    End Function

    <Extension()>
    Public Function SkipCellClick(dg As DataGridView, rowIndex As Integer) As Boolean
        ' Returns True for a negative index, an index past the last row, no current row or an
        ' empty grid; with zero rows the range 0 to -1 is empty, so every index is skipped.
        Return Not IsBetween(rowIndex, 0, dg.Rows.Count - 1) Or dg.CurrentRow Is Nothing OrElse dg.Rows.Count = 0
    End Function

    <Extension()>
    Public Function SkipSelectedValueChanged(Of T)(combo As ComboBox) As Boolean
        Dim sameValue As Boolean

        If combo.SelectedItem Is Nothing Then Return True
        If Not TypeOf (combo.SelectedValue) Is T Then Return True
        ' Values are compared as strings with the one kept in Tag, then Tag is updated; if Tag
        ' already holds 5, selecting 5 again returns True. The early returns leave Tag unchanged.
        sameValue = (CStr(combo.SelectedValue) = CStr(combo.Tag))
        combo.Tag = combo.SelectedValue
        Return sameValue
    End Function

    <Extension()>
    Public Function GetTags(Of T)(rows As DataGridViewRowCollection) As List(Of T)
        Dim TagList As New List(Of T)

        For Each dgvr As DataGridViewRow In rows
            TagList.Add(dgvr.Tag)
        Next

        Return TagList
    End Function

#End Region

#Region "Generic"

    <Extension()>
    Public Sub CellSelect(ByRef dg As DataGridView, column As Integer, row As Integer)
        Dim maxLinha As Integer
        Dim maxColuna As Integer
        maxLinha = dg.Rows.Count - 1
        maxColuna = (dg.Columns.Count) - 1
        ' Nothing changes when the grid has no rows or columns or either index is beyond the last;
        ' the column comes before the row, matching the grid indexer.
        If maxLinha < 0 Then Exit Sub
        If maxColuna < 0 Then Exit Sub
        If column > maxColuna Then Exit Sub
        If row > maxLinha Then Exit Sub


        dg.CurrentCell = dg(column, row)

    End Sub

#End Region

#Region "Extensions"

    <Extension()>
    Public Function ToText(values As IEnumerable, splitter As String) As String
        Dim lst As New List(Of String)
        Dim val As Object
        For Each val In values
            ' Each item goes through CStr, so {1, 2, 3} with ", " gives "1, 2, 3".
            lst.Add(CStr(val))
        Next
        Return String.Join(splitter, lst.ToArray)
    End Function

    <Extension()>
    Public Sub InsertInNewRowAtPosition(ByRef DT As DataTable, Destino As Integer, ParamArray values As Object())
        Dim dr As DataRow = DT.NewRow
        For i As Integer = 0 To values.Length - 1
            ' Values fill columns by position, so there can be no more values than columns.
            dr.Item(i) = values(i)
        Next

        'Insere a row no sitio que se pretende
        DT.Rows.InsertAt(dr, Destino)
        ' AcceptChanges commits the whole table, including pending changes on other rows.
        DT.AcceptChanges()
    End Sub

    <Extension()>
    Public Sub SetDataSource(cmb As ComboBox, source As Object, value As String, display As String)
        cmb.DataSource = source
        cmb.DisplayMember = display
        cmb.ValueMember = value
    End Sub

    <Extension()>
    Public Function AsByteArray(ByRef stream As IO.Stream) As Byte()
        Dim lenght As Integer = Convert.ToInt32(stream.Length)
        Dim bytes(lenght - 1) As Byte
        ' Reading restarts at position 0, so the stream must be seekable. The loop repeats because
        ' Read may return fewer bytes than requested, and it stops if Read returns 0. An empty
        ' stream yields a zero-length array.
        stream.Position = 0
        Dim offset As Integer = 0
        While offset < lenght
            Dim count As Integer = stream.Read(bytes, offset, lenght - offset)
            If count = 0 Then Exit While
            offset += count
        End While
        Return bytes
    End Function

    <Extension()>
    Public Sub SelectedFirstVisibleItem(ByRef tab As TabControl)
        Dim page As TabPage
        ' If no page is visible, the selection stays as it was.
        For Each page In tab.TabPages
            If Not page.Visible Then Continue For
            tab.SelectedItem = page
            Exit For
        Next
    End Sub

#End Region

End Module
