' Tracks unsaved edits on a form: it hooks the change events of input controls and, on each
' change, restyles a registered button with a warning template. Callers register the button with
' SetWarningControl, the containers or inputs to watch with SetControlsToHandlerWhenDirty or
' AddControlsToHandlerWhenDirty, and switch painting on with SetWarningsToEnableTo(True). Every
' change sets edit mode and raises IsInEditModeChanged. A click on the registered button, or
' setting IsInEditMode to False, clears edit mode and restores the button's original template.
' Dispose detaches every hooked control handler, the button's click handler and all event
' subscribers.
Imports Gizmox.WebGUI.Forms
Imports Gizmox.WebGUI.Common
Imports MilaLia.Core.Web
Imports MilaLia.Core.Web.Style
Imports MilaLia.Core.Web.Extensions.UI.General

Public Class WarningOnDirty
    Implements IDisposable

    Public Event IsInEditModeChanged(isInEditMode As Boolean)

    ''' <summary>
    ''' Button whose CustomTemplate is swapped; while it is Nothing, edit mode is still tracked but
    ''' nothing is painted and the external action never runs.
    ''' </summary>
    Private gCtrl As Button
    Private gWStyle As String = "AlertGravar"
    ''' <summary>
    ''' Template captured when the button was registered; restoring writes exactly this value back.
    ''' </summary>
    Private gWOriginalStyle As String = ""
    ''' <summary>
    ''' Only the input controls that actually received a handler, never their containers, so Disable
    ''' can detach exactly what was attached.
    ''' </summary>
    Private gWatchedCtrls As List(Of Control)
    ''' <summary>
    ''' Defaults to False, so no warning is painted until SetWarningsToEnableTo(True) is called.
    ''' </summary>
    Private gEnabled As Boolean
    Private _IsInEditMode As Boolean
    Private _dirtyChangedExternalAction As Action

#Region "Public 'API'"

#Region "Warning Controls"

    ''' <summary>
    ''' The template is read now, so call this after the button's own style is final; a click on the
    ''' button later clears edit mode.
    ''' </summary>
    Public Sub SetWarningControl(ctrl As Button)

        gCtrl = ctrl
        gWOriginalStyle = ctrl.CustomTemplate
        AddHandler ctrl.Click, AddressOf PaintWarningControlToOriginalColor

    End Sub

    ''' <summary>
    ''' Replaces the appended warning style; it takes effect on the next paint and does not repaint
    ''' a button already in warning state.
    ''' </summary>
    Public Sub SetWarningCostumeTemplate(style As String)

        gWStyle = style

    End Sub

#End Region '/ Warning Controls

#Region "Manage Controls To Set Handler"

    ''' <summary>
    ''' Starts a new list, but handlers attached to previously watched controls stay attached;
    ''' ClearControlsToHandlerWhenDirty is what removes them.
    ''' </summary>
    Public Sub SetControlsToHandlerWhenDirty(ParamArray ctrl As Control())

        gWatchedCtrls = New List(Of Control)

        AddControlsToHandlerWhenDirty(ctrl)

    End Sub

    Public Sub AddControlsToHandlerWhenDirty(ParamArray ctrl As Control())

        If gWatchedCtrls Is Nothing Then
            gWatchedCtrls = New List(Of Control)
        End If

        For Each c As Control In ctrl

            ' A control with no children is checked itself; for a container only its descendants
            ' are checked, so a container that is also an input type is not hooked here.
            If c.Controls.Count = 0 Then
                SearchHandlersToSetIfDirty(c)
            Else
                SearchHandlersToSetIfDirty(c.Controls)
            End If
        Next

    End Sub


    Public Sub ClearControlsToHandlerWhenDirty()

        If gWatchedCtrls Is Nothing Then
            Return
        End If

        ' Handlers are detached while the list still holds the controls, before each one is passed
        ' to DisposeChildren.
        Disable()

        For Each c As Control In gWatchedCtrls
            DisposeChildren(c)
        Next

        ' An empty list rather than Nothing, so later additions and Disable keep working.
        gWatchedCtrls = New List(Of Control)()

    End Sub

#End Region

    ''' <summary>
    ''' Gates only painting into warning state; restoring the original template ignores this flag.
    ''' </summary>
    Public Overloads Sub SetWarningsToEnableTo(enabledValue As Boolean)

        gEnabled = enabledValue

    End Sub

    Public Sub SetOriginalWarningControlTemplate()

        PaintWarningControlToOriginalColor(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' The setter stores nothing itself: the paint methods set the field, raise the event and run
    ''' the external action, so setting True while disabled still marks edit mode but leaves the
    ''' button unchanged.
    ''' </summary>
    Public Property IsInEditMode As Boolean
        Set
            If value Then
                PaintWarningControl(Nothing, Nothing)
            Else
                PaintWarningControlToOriginalColor(Nothing, Nothing)
            End If
        End Set
        Get
            Return _IsInEditMode
        End Get
    End Property

    ''' <summary>
    ''' Runs after each repaint: on restore whenever a button is registered, and on warning only
    ''' when painting is also enabled.
    ''' </summary>
    Public Sub SetExternalActionToDirtyChanged(action As Action)
        _dirtyChangedExternalAction = action
    End Sub

#End Region '/ Public 'API'

#Region "Private Logic PAINT"


    ''' <summary>
    ''' Parameters are unused; VB's relaxed delegate conversion lets this one method handle
    ''' KeyPress, CellEndEdit, ItemCheck and the other events with their own argument types.
    ''' </summary>
    Private Sub PaintWarningControl(sender As Object, e As EventArgs)

        ' State and event come before the guards, so listeners hear of every change, even with no
        ' button or with painting off, and on every keystroke, not only on transitions.
        _IsInEditMode = True

        RaiseEvent IsInEditModeChanged(True)

        If gCtrl Is Nothing Then
            Exit Sub
        End If

        If Not gEnabled Then
            Exit Sub
        End If

        ' Appends the warning style to the original template, so the button's other styles are
        ' kept. Example: "Btn" becomes "Btn AlertGravar".
        gCtrl.CustomTemplate = String.Join(" ", gWOriginalStyle, gWStyle)
        Styler.ForceApply(gCtrl)

        If _dirtyChangedExternalAction IsNot Nothing Then
            _dirtyChangedExternalAction()
        End If

    End Sub

    Private Sub PaintWarningControlToOriginalColor(sender As Object, e As EventArgs)

        _IsInEditMode = False

        RaiseEvent IsInEditModeChanged(False)

        If gCtrl Is Nothing Then
            Exit Sub
        End If

        gCtrl.CustomTemplate = gWOriginalStyle
        Styler.ForceApply(gCtrl)

        If _dirtyChangedExternalAction IsNot Nothing Then
            _dirtyChangedExternalAction()
        End If

    End Sub

#End Region '/ Private Logic PAINT

#Region "Private Logic Handlers (Delegates) Assignments"

#Region "Search Handlers"

    ''' <summary>
    ''' Depth-first walk: for example Panel, GroupBox, TextBox gives a GroupBox check with no match,
    ''' then the TextBox is hooked inside the recursion.
    ''' </summary>
    Private Sub SearchHandlersToSetIfDirty(ctrl As Control.ControlCollection)

        For Each c As Control In ctrl
            SearchHandlersToSetIfDirty(c)
            If c.HasChildren Then
                SearchHandlersToSetIfDirty(c.Controls)
            End If
        Next

    End Sub

    ''' <summary>
    ''' The type tests are separate Ifs, so a control passing several gets each matching handler;
    ''' only the list add is deduplicated, so registering the same control again attaches its
    ''' handler again. The list must already exist when this runs.
    ''' </summary>
    Private Sub SearchHandlersToSetIfDirty(ct As Control)


        If TypeOf ct Is TextBox Then
            Dim c As TextBox = CType(ct, TextBox)
            AddHandler c.KeyPress, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is MaskedTextBox Then
            Dim c As MaskedTextBox = CType(ct, MaskedTextBox)
            AddHandler c.KeyPress, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is ComboBox Then
            Dim c As ComboBox = CType(ct, ComboBox)
            AddHandler c.SelectedValueChanged, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is DateTimePicker Then
            Dim c As DateTimePicker = CType(ct, DateTimePicker)
            AddHandler c.ValueChanged, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is CheckBox Then
            Dim c As CheckBox = CType(ct, CheckBox)
            AddHandler c.CheckedChanged, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is RadioButton Then
            Dim c As RadioButton = CType(ct, RadioButton)
            AddHandler c.CheckedChanged, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is DataGridView Then
            Dim c As DataGridView = CType(ct, DataGridView)
            AddHandler c.CellEndEdit, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is CheckedListBox Then
            Dim c As CheckedListBox = CType(ct, CheckedListBox)
            AddHandler c.ItemCheck, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

        If TypeOf ct Is ListBox Then
            Dim c As ListBox = CType(ct, ListBox)
            ' Click, not a selection event, so any click on the list counts as a change.
            AddHandler c.Click, AddressOf PaintWarningControl
            If Not gWatchedCtrls.Contains(ct) Then
                gWatchedCtrls.Add(ct)
            End If
        End If

    End Sub

#End Region '/ Search Handlers

#Region "Clean/Dispose Handlers"

    ''' <summary>
    ''' Mirrors each hook in SearchHandlersToSetIfDirty; each RemoveHandler detaches one
    ''' subscription of PaintWarningControl.
    ''' </summary>
    Private Sub Disable()

        If gWatchedCtrls Is Nothing Then
            Exit Sub 'Fixes no OLD método Dispose para estar compatível com os outros
        End If

        For Each ct In gWatchedCtrls

            If TypeOf ct Is TextBox Then
                Dim c As TextBox = CType(ct, TextBox)
                RemoveHandler c.KeyPress, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is MaskedTextBox Then
                Dim c As MaskedTextBox = CType(ct, MaskedTextBox)
                RemoveHandler c.KeyPress, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is ComboBox Then
                Dim c As ComboBox = CType(ct, ComboBox)
                RemoveHandler c.SelectedValueChanged, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is DateTimePicker Then
                Dim c As DateTimePicker = CType(ct, DateTimePicker)
                RemoveHandler c.ValueChanged, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is CheckBox Then
                Dim c As CheckBox = CType(ct, CheckBox)
                RemoveHandler c.CheckedChanged, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is RadioButton Then
                Dim c As RadioButton = CType(ct, RadioButton)
                RemoveHandler c.CheckedChanged, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is DataGridView Then
                Dim c As DataGridView = CType(ct, DataGridView)
                RemoveHandler c.CellEndEdit, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is CheckedListBox Then
                Dim c As CheckedListBox = CType(ct, CheckedListBox)
                RemoveHandler c.ItemCheck, AddressOf PaintWarningControl
            End If

            If TypeOf ct Is ListBox Then
                Dim c As ListBox = CType(ct, ListBox)
                RemoveHandler c.Click, AddressOf PaintWarningControl
            End If

        Next

    End Sub

    ''' <summary>
    ''' Re-hooks the listed controls with the same leaf-or-container split as
    ''' AddControlsToHandlerWhenDirty; the list must not be Nothing.
    ''' </summary>
    Private Sub Enable()

        For Each ctrl In gWatchedCtrls
            If ctrl.Controls.Count = 0 Then
                SearchHandlersToSetIfDirty(ctrl)
            Else
                SearchHandlersToSetIfDirty(ctrl.Controls)
            End If
        Next

    End Sub

    Private Sub CleanWarningControl()

        If gCtrl Is Nothing Then
            Exit Sub
        End If

        ' The button's reference is dropped only after its click handler is removed, since that
        ' removal needs it.
        RemoveHandler gCtrl.Click, AddressOf PaintWarningControlToOriginalColor
        gCtrl = Nothing

    End Sub

    Private Sub DisposeHandlers()

        ' IsInEditModeChangedEvent is the delegate VB keeps behind the event; it is Nothing when
        ' no one has subscribed.
        If IsInEditModeChangedEvent Is Nothing Then
            Exit Sub
        End If

        ' Each entry of the invocation list is removed, so no subscriber stays referenced from
        ' this object.
        For Each handler As [Delegate] In IsInEditModeChangedEvent.GetInvocationList()
            RemoveHandler IsInEditModeChanged, DirectCast(handler, IsInEditModeChangedEventHandler)
        Next

    End Sub

#End Region '/ Clean/Disposed Handlers

#End Region '/ Private Logic Handlers (Delegates) Assignments

#Region "Dispose"

    Private disposedValue As Boolean

    ''' <summary>
    ''' With disposing False nothing is released and the object is only marked disposed; a second
    ''' call does nothing.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)

        If Not Me.disposedValue Then
            If disposing Then

                ' Disable runs before the list is set to Nothing, because it walks that list to
                ' detach handlers.
                Disable()
                CleanWarningControl()
                DisposeHandlers()

                gWatchedCtrls = Nothing

            End If

        End If

        Me.disposedValue = True

    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose

        Dispose(True)
        GC.SuppressFinalize(Me)

    End Sub

#End Region    'Dispose

End Class
