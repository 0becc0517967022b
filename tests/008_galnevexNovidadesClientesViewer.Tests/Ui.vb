Imports System.Reflection
Imports SWF = System.Windows.Forms

' The windows share one display and message queue: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the windows a call opens, as a user would, while the call waits for them.</summary>
Friend Module Ui

    ''' <summary>
    ''' Runs blocking; each window it opens (a nested one too) is handed to the next handler, which
    ''' checks it and closes it through its own controls. Returns how many windows opened. A window
    ''' still open after 10 s is closed and fails the test.
    ''' </summary>
    Function Drive(blocking As Action, ParamArray handlers As Action(Of SWF.Form)()) As Integer
        Dim seen As New List(Of SWF.Form)
        Dim pending As New Queue(Of Action(Of SWF.Form))(handlers)
        Dim ticks = 0
        Dim failure As Exception = Nothing
        Using timer As New SWF.Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ticks += 1
                    If ticks > 100 Then
                        For Each open In SWF.Application.OpenForms.Cast(Of SWF.Form).ToList()
                            open.Close()
                        Next
                        Return
                    End If
                    Dim w = SWF.Application.OpenForms.Cast(Of SWF.Form).FirstOrDefault(Function(f) f.Visible AndAlso Not seen.Contains(f))
                    If w Is Nothing Then Return
                    seen.Add(w)
                    ' Posted, so the timer (which does not tick again inside its own tick) drives nested windows too.
                    If pending.Count > 0 Then
                        Dim handler = pending.Dequeue()
                        w.BeginInvoke(
                            Sub()
                                Try
                                    handler(w)
                                Catch ex As Exception
                                    failure = If(failure, ex)
                                    w.Close()
                                End Try
                            End Sub)
                    End If
                End Sub
            timer.Start()
            blocking()
            timer.Stop()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.True(ticks <= 100, "a window was left open")
        Return seen.Count
    End Function

    Function Find(parent As SWF.Control, name As String) As SWF.Control
        Return parent.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Clicks the control where the user sees it: on the WinForms control it is built on.</summary>
    Sub ClickOn(control As SWF.Control)
        Dim target = If(control.Controls.Cast(Of SWF.Control).FirstOrDefault(Function(c) Not TypeOf c Is Gizmox.WebGUI.Forms.Control), control)
        GetType(SWF.Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

End Module
