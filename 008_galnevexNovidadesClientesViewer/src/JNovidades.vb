''' <summary>
''' Shows the given URL in an embedded container; clicking the label closes and disposes the dialog.
''' </summary>
Class JNovidades

    Public Sub Populate(url As String)
        blazorContainer.Populate(url)
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
