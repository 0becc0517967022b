' Result container for report EB106: two date strings and a ready-made list of per-student rows.
Namespace Relatorios.Alunos.EB106
Public Class Formula

    Public Property Data1 As String

    Public Property Data2 As String

    ''' <summary>
    ''' Initialized at construction, so Add works without a null check.
    ''' </summary>
    Public Property Lista As New List(Of Dados)

    Public Class Dados

        Public Property Nome As String

        Public Property NumMatricula As Integer

        Public Property NumProcesso As Integer

        Public Property Idade_Data1 As Integer

        Public Property Idade_Data2 As Integer

        Public Property EscolaridadeObrigatoria_Data1 As String

        Public Property EscolaridadeObrigatoria_Data2 As String

    End Class

End Class
End Namespace
