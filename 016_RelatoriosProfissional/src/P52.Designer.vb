Partial Public Class P52
    Inherits Telerik.Reporting.Report

    Private Shared __ENCList As New System.Collections.Generic.List(Of System.WeakReference)
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Shared Sub __ENCAddToList(ByVal value As Object)
        SyncLock __ENCList
            If __ENCList.Count = __ENCList.Capacity Then
                Dim __ENCIndex As Integer = 0
                Dim __ENCi As Integer
                For __ENCi = 0 To __ENCList.Count - 1
                    Dim __ENCItem = __ENCList(__ENCi)
                    If __ENCItem.IsAlive Then
                        If __ENCi <> __ENCIndex Then
                            __ENCList(__ENCIndex) = __ENCItem
                        End If
                        __ENCIndex += 1
                    End If
                Next
                __ENCList.RemoveRange(__ENCIndex, __ENCList.Count - __ENCIndex)
                __ENCList.Capacity = __ENCList.Count
            End If
            __ENCList.Add(New System.WeakReference(value))
        End SyncLock
    End Sub

End Class
