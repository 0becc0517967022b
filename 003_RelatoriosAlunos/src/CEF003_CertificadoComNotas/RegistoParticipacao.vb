' Holds one participation entry as two plain strings, a date and an activity.
Namespace Relatorios.Alunos.CEF003_CertificadoComNotas
    Public Class RegistoParticipacao
        Public Property Data As String
        Public Property Atividade As String
    End Class

End Namespace
