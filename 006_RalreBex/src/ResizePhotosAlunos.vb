''' <summary>
''' Run calls ResizePhotosAlunos with False and adds nothing else.
''' </summary>
Public Class ResizePhotosAlunos
    Inherits ResizePhotos

    Public Sub Run()
        ResizePhotosAlunos(False)
    End Sub
End Class
