''' <summary>
''' A config migration step: its version number and its action on a file.
''' </summary>
Public Interface IUpdate
    Function Version() As Integer
    Sub Run(path As String)
End Interface
