' Gives the EB077 report a shared list of weak references, added to under a lock and cleared of
' dead entries when full.
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing

Namespace Relatorios.Alunos
Partial Public Class EB077
    Inherits Telerik.Reporting.Report

    Private Shared __ENCList As List(Of WeakReference) = New List(Of WeakReference)()

    <DebuggerNonUserCode()> _
    Private Shared Sub __ENCAddToList(ByVal value As Object)
        SyncLock __ENCList
            ' Compaction runs only when the list is full: with capacity 4 and two live entries,
            ' two remain and capacity becomes 2 before the add.
            If __ENCList.Count = __ENCList.Capacity Then
                Dim index As Integer = 0
                For i As Integer = 0 To __ENCList.Count - 1
                    Dim item As WeakReference = __ENCList(i)
                    If item.IsAlive Then
                        If i <> index Then
                            __ENCList(index) = __ENCList(i)
                        End If
                        index = index + 1
                    End If
                Next
                ' Drops the tail left behind once the live entries have slid forward in order.
                __ENCList.RemoveRange(index, __ENCList.Count - index)
                __ENCList.Capacity = __ENCList.Count
            End If
            __ENCList.Add(New WeakReference(value))
        End SyncLock
    End Sub

End Class
End Namespace
