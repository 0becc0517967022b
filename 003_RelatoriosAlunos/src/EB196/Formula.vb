' Carries data for the EB196 report: one teacher name and a list of per-student rows whose fields
' are all kept as strings.
Namespace Relatorios.Alunos.EB196
Public Class Formula
    Public Property IDRelatorio As String = "EB196"
    Public Property NomeProfessor As String

    ''' <summary>
    ''' Starts as Nothing, so a list must be assigned before adding rows.
    ''' </summary>
    Public Property DadosAlunos As List(Of Dados)

    Public Class Dados
        Public Property Ano As String
        Public Property NumProcesso As String
        Public Property Turma As String
        Public Property NomeAluno As String
        Public Property NomeActividade As String
        Public Property Inicio As String
        Public Property Termo As String
        Public Property TDados As String
        Public Property TFaltas As String
    End Class
End Class
End Namespace
