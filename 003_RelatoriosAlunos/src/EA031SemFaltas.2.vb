' Part of a report class: it keeps a shared, lock-guarded list of weak references to the objects
' passed in, and it clears out dead entries only when the list is full.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos

    Partial Public Class EA031SemFaltas
        Inherits Telerik.Reporting.Report

        ''' <summary>
        ''' Weak references let tracked objects still be garbage collected, while this shared list
        ''' lasts as long as the type.
        ''' </summary>
        Private Shared __ENCList As Global.System.Collections.Generic.List(Of Global.System.WeakReference) = New Global.System.Collections.Generic.List(Of Global.System.WeakReference)()

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Shared Sub __ENCAddToList(ByVal value As Object)
            SyncLock __ENCList
                ' Example: with capacity 4 and two live entries, the live entries move to slots 0
                ' and 1, the rest are removed, and capacity drops to 2.
                If __ENCList.Count = __ENCList.Capacity Then
                    Dim __ENCCopyIndex As Integer = 0
                    Dim __ENCIndex As Integer = 0
                    For __ENCIndex = 0 To __ENCList.Count - 1
                        Dim __ENCWeakReference As Global.System.WeakReference = __ENCList(__ENCIndex)
                        If __ENCWeakReference.IsAlive Then
                            If __ENCIndex <> __ENCCopyIndex Then
                                __ENCList(__ENCCopyIndex) = __ENCList(__ENCIndex)
                            End If
                            __ENCCopyIndex = __ENCCopyIndex + 1
                        End If
                    Next
                    __ENCList.RemoveRange(__ENCCopyIndex, __ENCList.Count - __ENCCopyIndex)
                    ' Trimming capacity to the live count means the next full check triggers again
                    ' after fewer adds, since Add then grows the list.
                    __ENCList.Capacity = __ENCList.Count
                End If
                __ENCList.Add(New Global.System.WeakReference(value))
            End SyncLock
        End Sub
    End Class
End Namespace
