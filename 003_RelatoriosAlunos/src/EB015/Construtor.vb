' Carries one student's identity, parentage, birthplace and photo for report EB015 as plain
' settable properties with no logic of its own.
Imports System.Drawing

Namespace Relatorios.Alunos.EB015
Public Class Construtor

    Public Property IDRelatorio As String = "EB015"
    Public Property NumProcesso As String
    Public Property NomeAluno As String
    Public Property Naturalidade As String
    Public Property NomePai As String
    Public Property NomeMae As String
    Public Property DataNascimento As String
    Public Property Freguesia As String
    Public Property Concelho As String
    Public Property FotografiaAluno As Image
    ''' <summary>
    ''' These three fields start as "--" rather than Nothing, unlike the other text properties.
    ''' </summary>
    Public Property Transferencia As String = "--"
    Public Property Legenda As String = "--"
    Public Property Observacoes As String = "--"
    Public Property NivelEnsino As String
    Public Property NumDocID As String
    ''' <summary>
    ''' Starts True unless a caller sets it otherwise.
    ''' </summary>
    Public Property PertencePrimeiroCiclo As Boolean = True

End Class
End Namespace
