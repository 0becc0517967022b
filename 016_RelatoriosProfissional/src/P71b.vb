' Telerik report class that keeps a shared list of weak references to the objects it is given,
' adding each one while holding a lock on that list.
Partial Public Class P71b
	Inherits Telerik.Reporting.Report

#Region " Component Designer generated code "

	Private Shared __ENCList As New System.Collections.Generic.List(Of System.WeakReference)
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Private Shared Sub __ENCAddToList(ByVal value As Object)
		SyncLock __ENCList
			' Dead references are removed only when the list is full: live ones slide forward in
			' order, then the tail and spare capacity are cut. For example, four slots with two
			' alive leave a count and capacity of two before the new add.
			If __ENCList.Count = __ENCList.Capacity Then
				Dim newSize As Integer = 0
				For index As Integer = 0 To __ENCList.Count - 1
					Dim r As System.WeakReference = __ENCList(index)
					If r.IsAlive Then
						If index <> newSize Then
							__ENCList(newSize) = __ENCList(index)
						End If
						newSize += 1
					End If
				Next
				__ENCList.RemoveRange(newSize, __ENCList.Count - newSize)
				__ENCList.Capacity = __ENCList.Count
			End If
			__ENCList.Add(New System.WeakReference(value))
		End SyncLock
	End Sub

#End Region

End Class
