' Holds a list of Empresa and Monitor string pairs.
Namespace Relatorios.Alunos.EB128
Public Class Formula

    ''' <summary>
    ''' Starts as an empty list, ready for adding.
    ''' </summary>
    Public Property Lista As New List(Of Dados)

    Public Class Dados
        Public Property Empresa As String
        Public Property Monitor As String
    End Class

End Class
End Namespace
