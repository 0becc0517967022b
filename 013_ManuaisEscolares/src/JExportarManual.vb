' Dialog for picking an active-status filter (all, active or not active) that hands the choice
' back to its caller through public fields when saved. PopulateForm fills the combo while change
' warnings are switched off, so filling it does not count as an edit. Load registers the save
' button and the form's controls with the warning helper.
Imports Gizmox.WebGUI.Forms

Public Class JExportarManual

    Public Gravou As Boolean = False '< Dizer se gravou ou não
    ''' <summary>
    ''' Holds the chosen ID: 0 all, 1 active, 2 not active. It stays 0 if the dialog is closed
    ''' without saving.
    ''' </summary>
    Public Opcao As Integer = 0
    ''' <summary>
    ''' Apenas é iniciado quando são inseridos os controlos correctamente. Para garantir que está tudo preenchido.
    ''' </summary>
    ''' <remarks></remarks>
    Private dirtyWarning As New WarningOnDirty
    Public Sub PopulateForm()

        Cursor = Cursors.WaitCursor
        dirtyWarning.SetWarningsToEnableTo(False)
        dirtyWarning.SetOriginalWarningControlTemplate()


        Me.PreencheCmb()

        dirtyWarning.SetWarningsToEnableTo(True)
        Cursor = Cursors.Default
    End Sub
    Private Sub PreencheCmb()
        ' Criar datatable
        Dim dt As New DataTable()
        dt.Columns.Add("ID", GetType(Integer))
        dt.Columns.Add("Valor", GetType(String))
        dt.Rows.Add(0, "Todos")
        dt.Rows.Add(1, "Ativos")
        dt.Rows.Add(2, "Não Ativos")
        dt.AcceptChanges()
        cmbAtivos.DataSource = dt
        cmbAtivos.ValueMember = "ID"
        cmbAtivos.DisplayMember = "Valor"
    End Sub
    Private Sub btGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGravar.Click
        Me.Gravou = True
        ' SelectedValue comes from the ID column because ValueMember is "ID", so choosing "Ativos"
        ' gives 1.
        Me.Opcao = CInt(cmbAtivos.SelectedValue)
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub JExportarManual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dirtyWarning.SetWarningControl(btGravar)
        dirtyWarning.SetControlsToHandlerWhenDirty(Me)
    End Sub
End Class
