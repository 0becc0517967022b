' Plain data holders: a named record carrying a list of entries, each entry holding three strings.
Namespace Relatorios.Alunos.CopyEB064
Public Class Formula
    Public Property nome As String

    ''' <summary>
    ''' Created empty with each instance, so callers can add entries without assigning a list first.
    ''' </summary>
    Public Property lCoisas As New List(Of Coisas)

End Class

Public Class Coisas
    Public Property coisa1 As String
    Public Property coisa2 As String
    Public Property coisa3 As String

End Class
End Namespace
