' The same two-string shape as the RegistoParticipacao classes in the other report namespaces,
' kept as a separate type here.
Namespace Relatorios.Alunos.EB074
    Public Class RegistoParticipacao
        Public Property Data As String
        Public Property Atividade As String
    End Class
End Namespace
