' Holds a participation's date and activity as plain text, with no parsing of the date.
Namespace Relatorios.Alunos.EB094
    Public Class RegistoParticipacao
        Public Property Data As String
        Public Property Atividade As String
    End Class
End Namespace
