' Holds one subject's details (teacher, email, phone, shift, and start and end values) as plain
' strings, so times and contacts are never parsed or checked here.
Namespace Relatorios.Alunos.EB160
    Public Class Formula
        Public Property Disciplina As String
        Public Property Professor As String
        Public Property Email As String
        Public Property Telefone As String
        Public Property Turno As String
        Public Property Inicio As String
        Public Property Fim As String
    End Class
End Namespace
