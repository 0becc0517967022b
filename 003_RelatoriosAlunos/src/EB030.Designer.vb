Option Strict Off
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing


Namespace Relatorios.Alunos
Partial Public Class EB030
    Inherits Telerik.Reporting.Report
    Private Shared __ENCList As New List(Of WeakReference)

    <DebuggerNonUserCode()>
    Private Shared Sub __ENCAddToList(ByVal value As Object)
        SyncLock __ENCList
            If __ENCList.Count = __ENCList.Capacity Then
                Dim index As Integer = 0

                For i As Integer = 0 To __ENCList.Count - 1
                    Dim item As WeakReference = __ENCList(i)
                    If item.IsAlive Then
                        If i <> index Then
                            __ENCList(index) = __ENCList(i)
                        End If

                        index += 1
                    End If
                Next

                __ENCList.RemoveRange(index, __ENCList.Count - index)
                __ENCList.Capacity = __ENCList.Count
            End If

            __ENCList.Add(New WeakReference(value))
        End SyncLock
    End Sub
End Class
End Namespace
