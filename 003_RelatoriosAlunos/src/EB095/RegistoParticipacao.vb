' Another separate two-string participation record, shaped like its counterparts in the other
' namespaces.
Namespace Relatorios.Alunos.EB095
    Public Class RegistoParticipacao
        Public Property Data As String
        Public Property Atividade As String
    End Class
End Namespace
